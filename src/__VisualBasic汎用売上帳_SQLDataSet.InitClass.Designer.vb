Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "__VisualBasic汎用売上帳_SQLDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/__VisualBasic汎用売上帳_SQLDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTテーブル名 = New Tテーブル名DataTable()
        MyBase.Tables.Add(Me.tableTテーブル名)
        Me.tableT口座種別 = New T口座種別DataTable()
        MyBase.Tables.Add(Me.tableT口座種別)
        Me.tableT消費税率マスター = New T消費税率マスターDataTable()
        MyBase.Tables.Add(Me.tableT消費税率マスター)
        Me.tableQ仕入件数 = New Q仕入件数DataTable()
        MyBase.Tables.Add(Me.tableQ仕入件数)
        Me.tableQ仕入最終コード = New Q仕入最終コードDataTable()
        MyBase.Tables.Add(Me.tableQ仕入最終コード)
        Me.tableQ売上件数 = New Q売上件数DataTable()
        MyBase.Tables.Add(Me.tableQ売上件数)
        Me.tableQ売上最終コード = New Q売上最終コードDataTable()
        MyBase.Tables.Add(Me.tableQ売上最終コード)
        Me.tableQ納品先マスターコンボ = New Q納品先マスターコンボDataTable()
        MyBase.Tables.Add(Me.tableQ納品先マスターコンボ)
        Me.tableQ分類マスター = New Q分類マスターDataTable()
        MyBase.Tables.Add(Me.tableQ分類マスター)
        Me.tableQ分類マスターコンボ = New Q分類マスターコンボDataTable()
        MyBase.Tables.Add(Me.tableQ分類マスターコンボ)
        Me.tableQ取引先コード件数 = New Q取引先コード件数DataTable()
        MyBase.Tables.Add(Me.tableQ取引先コード件数)
        Me.tableQ取引先コード最終 = New Q取引先コード最終DataTable()
        MyBase.Tables.Add(Me.tableQ取引先コード最終)
        Me.tableGINKOU = New GINKOUDataTable()
        MyBase.Tables.Add(Me.tableGINKOU)
        Me.tableSITEN = New SITENDataTable()
        MyBase.Tables.Add(Me.tableSITEN)
        Me.tableQSITEN = New QSITENDataTable()
        MyBase.Tables.Add(Me.tableQSITEN)
        Me.tableQ支店抽出 = New Q支店抽出DataTable()
        MyBase.Tables.Add(Me.tableQ支店抽出)
        Me.tableQGINKOU = New QGINKOUDataTable()
        MyBase.Tables.Add(Me.tableQGINKOU)
        Me.tableQ仕入先 = New Q仕入先DataTable()
        MyBase.Tables.Add(Me.tableQ仕入先)
        Me.tableQ売上先 = New Q売上先DataTable()
        MyBase.Tables.Add(Me.tableQ売上先)
        Me.tableQ在庫一覧表 = New Q在庫一覧表DataTable()
        MyBase.Tables.Add(Me.tableQ在庫一覧表)
        Me.tableQ仕入帳累積 = New Q仕入帳累積DataTable()
        MyBase.Tables.Add(Me.tableQ仕入帳累積)
        Me.tableQ仕入帳当期 = New Q仕入帳当期DataTable()
        MyBase.Tables.Add(Me.tableQ仕入帳当期)
        Me.tableQ仕入入庫明細抽出 = New Q仕入入庫明細抽出DataTable()
        MyBase.Tables.Add(Me.tableQ仕入入庫明細抽出)
        Me.tableQ売上出庫明細抽出 = New Q売上出庫明細抽出DataTable()
        MyBase.Tables.Add(Me.tableQ売上出庫明細抽出)
        Me.tableQ掛け率マスターコンボ = New Q掛け率マスターコンボDataTable()
        MyBase.Tables.Add(Me.tableQ掛け率マスターコンボ)
        Me.tableT掛け率マスター = New T掛け率マスターDataTable()
        MyBase.Tables.Add(Me.tableT掛け率マスター)
        Me.tableQ取引先マスターコンボ = New Q取引先マスターコンボDataTable()
        MyBase.Tables.Add(Me.tableQ取引先マスターコンボ)
        Me.tableT商品マスター = New T商品マスターDataTable()
        MyBase.Tables.Add(Me.tableT商品マスター)
        Me.tableQ商品コード件数 = New Q商品コード件数DataTable()
        MyBase.Tables.Add(Me.tableQ商品コード件数)
        Me.tableQ商品コード最終 = New Q商品コード最終DataTable()
        MyBase.Tables.Add(Me.tableQ商品コード最終)
        Me.tableQ商品マスター = New Q商品マスターDataTable()
        MyBase.Tables.Add(Me.tableQ商品マスター)
        Me.tableQ商品マスターコンボ = New Q商品マスターコンボDataTable()
        MyBase.Tables.Add(Me.tableQ商品マスターコンボ)
        Me.tableQ仕入入庫明細 = New Q仕入入庫明細DataTable()
        MyBase.Tables.Add(Me.tableQ仕入入庫明細)
        Me.tableQ売上出庫明細 = New Q売上出庫明細DataTable()
        MyBase.Tables.Add(Me.tableQ売上出庫明細)
        Me.tableT抽出 = New T抽出DataTable()
        MyBase.Tables.Add(Me.tableT抽出)
        Me.tableQ仕入入庫伝票合計抽出 = New Q仕入入庫伝票合計抽出DataTable()
        MyBase.Tables.Add(Me.tableQ仕入入庫伝票合計抽出)
        Me.tableQ売上出庫伝票合計抽出 = New Q売上出庫伝票合計抽出DataTable()
        MyBase.Tables.Add(Me.tableQ売上出庫伝票合計抽出)
        Me.tableQ支払予定表補助 = New Q支払予定表補助DataTable()
        MyBase.Tables.Add(Me.tableQ支払予定表補助)
        Me.tableQ入金予定表補助 = New Q入金予定表補助DataTable()
        MyBase.Tables.Add(Me.tableQ入金予定表補助)
        Me.tableQ支払予定表 = New Q支払予定表DataTable()
        MyBase.Tables.Add(Me.tableQ支払予定表)
        Me.tableQ商品受払帳累積 = New Q商品受払帳累積DataTable()
        MyBase.Tables.Add(Me.tableQ商品受払帳累積)
        Me.tableQ商品受払帳当期 = New Q商品受払帳当期DataTable()
        MyBase.Tables.Add(Me.tableQ商品受払帳当期)
        Me.tableQ仕入入庫伝票 = New Q仕入入庫伝票DataTable()
        MyBase.Tables.Add(Me.tableQ仕入入庫伝票)
        Me.tableQ売上出庫伝票 = New Q売上出庫伝票DataTable()
        MyBase.Tables.Add(Me.tableQ売上出庫伝票)
        Me.tableQ仕入割戻明細当期 = New Q仕入割戻明細当期DataTable()
        MyBase.Tables.Add(Me.tableQ仕入割戻明細当期)
        Me.tableQ仕入割戻明細累積 = New Q仕入割戻明細累積DataTable()
        MyBase.Tables.Add(Me.tableQ仕入割戻明細累積)
        Me.tableQ売上値引明細当期 = New Q売上値引明細当期DataTable()
        MyBase.Tables.Add(Me.tableQ売上値引明細当期)
        Me.tableQ売上値引明細累積 = New Q売上値引明細累積DataTable()
        MyBase.Tables.Add(Me.tableQ売上値引明細累積)
        Me.tableQ商品別在庫表累積 = New Q商品別在庫表累積DataTable()
        MyBase.Tables.Add(Me.tableQ商品別在庫表累積)
        Me.tableQ商品別在庫表当期 = New Q商品別在庫表当期DataTable()
        MyBase.Tables.Add(Me.tableQ商品別在庫表当期)
        Me.tableQ在庫一覧表抽出 = New Q在庫一覧表抽出DataTable()
        MyBase.Tables.Add(Me.tableQ在庫一覧表抽出)
        Me.tableQ翌月翌年 = New Q翌月翌年DataTable()
        MyBase.Tables.Add(Me.tableQ翌月翌年)
        Me.tableQ通信文コード件数 = New Q通信文コード件数DataTable()
        MyBase.Tables.Add(Me.tableQ通信文コード件数)
        Me.tableQ通信文コード最終 = New Q通信文コード最終DataTable()
        MyBase.Tables.Add(Me.tableQ通信文コード最終)
        Me.tableQ通信文コンボ = New Q通信文コンボDataTable()
        MyBase.Tables.Add(Me.tableQ通信文コンボ)
        Me.tableT通信文 = New T通信文DataTable()
        MyBase.Tables.Add(Me.tableT通信文)
        Me.tableQ取引先マスター = New Q取引先マスターDataTable()
        MyBase.Tables.Add(Me.tableQ取引先マスター)
        Me.tableQ入金予定表 = New Q入金予定表DataTable()
        MyBase.Tables.Add(Me.tableQ入金予定表)
        Me.tableQ商品コード既使用 = New Q商品コード既使用DataTable()
        MyBase.Tables.Add(Me.tableQ商品コード既使用)
        Me.tableQ取引先コード既使用 = New Q取引先コード既使用DataTable()
        MyBase.Tables.Add(Me.tableQ取引先コード既使用)
        Me.tableQ担当者コード既使用 = New Q担当者コード既使用DataTable()
        MyBase.Tables.Add(Me.tableQ担当者コード既使用)
        Me.tableQ分類コード既使用 = New Q分類コード既使用DataTable()
        MyBase.Tables.Add(Me.tableQ分類コード既使用)
        Me.tableQ部署コード既使用 = New Q部署コード既使用DataTable()
        MyBase.Tables.Add(Me.tableQ部署コード既使用)
        Me.tableT担当者マスター = New T担当者マスターDataTable()
        MyBase.Tables.Add(Me.tableT担当者マスター)
        Me.tableT部署マスター = New T部署マスターDataTable()
        MyBase.Tables.Add(Me.tableT部署マスター)
        Me.tableT分類マスター = New T分類マスターDataTable()
        MyBase.Tables.Add(Me.tableT分類マスター)
        Me.tableQ仕入入庫明細件数 = New Q仕入入庫明細件数DataTable()
        MyBase.Tables.Add(Me.tableQ仕入入庫明細件数)
        Me.tableQ売上出庫明細件数 = New Q売上出庫明細件数DataTable()
        MyBase.Tables.Add(Me.tableQ売上出庫明細件数)
        Me.tableT入庫出庫伝票データ = New T入庫出庫伝票データDataTable()
        MyBase.Tables.Add(Me.tableT入庫出庫伝票データ)
        Me.tableT入庫出庫明細データ = New T入庫出庫明細データDataTable()
        MyBase.Tables.Add(Me.tableT入庫出庫明細データ)
        Me.tableQ部署マスター = New Q部署マスターDataTable()
        MyBase.Tables.Add(Me.tableQ部署マスター)
        Me.tableQ担当者マスターコンボ = New Q担当者マスターコンボDataTable()
        MyBase.Tables.Add(Me.tableQ担当者マスターコンボ)
        Me.tableT会社情報 = New T会社情報DataTable()
        MyBase.Tables.Add(Me.tableT会社情報)
        Me.tableT取引先期間抽出 = New T取引先期間抽出DataTable()
        MyBase.Tables.Add(Me.tableT取引先期間抽出)
        Me.tableT取引先マスター = New T取引先マスターDataTable()
        MyBase.Tables.Add(Me.tableT取引先マスター)
        Me.tableQ売上帳 = New Q売上帳DataTable()
        MyBase.Tables.Add(Me.tableQ売上帳)
        Me.tableQ売上帳当期 = New Q売上帳当期DataTable()
        MyBase.Tables.Add(Me.tableQ売上帳当期)
        Me.tableQ売上帳累積 = New Q売上帳累積DataTable()
        MyBase.Tables.Add(Me.tableQ売上帳累積)
        Me.tableT締日 = New T締日DataTable()
        MyBase.Tables.Add(Me.tableT締日)
        Me.tableT入金日 = New T入金日DataTable()
        MyBase.Tables.Add(Me.tableT入金日)
        Me.tableT分類抽出 = New T分類抽出DataTable()
        MyBase.Tables.Add(Me.tableT分類抽出)
        Me.tableQ分類抽出 = New Q分類抽出DataTable()
        MyBase.Tables.Add(Me.tableQ分類抽出)
        Me.tableQ商品抽出 = New Q商品抽出DataTable()
        MyBase.Tables.Add(Me.tableQ商品抽出)
        Me.tableT期間抽出 = New T期間抽出DataTable()
        MyBase.Tables.Add(Me.tableT期間抽出)
        Me.tableT請求書抽出 = New T請求書抽出DataTable()
        MyBase.Tables.Add(Me.tableT請求書抽出)
        Me.tableQ請求書抽出 = New Q請求書抽出DataTable()
        MyBase.Tables.Add(Me.tableQ請求書抽出)
        Me.tableQ請求書売上ゼロ = New Q請求書売上ゼロDataTable()
        MyBase.Tables.Add(Me.tableQ請求書売上ゼロ)
        Me.tableQ請求書累積 = New Q請求書累積DataTable()
        MyBase.Tables.Add(Me.tableQ請求書累積)
        Me.relationFK_SITEN_GINKOU = New Global.System.Data.DataRelation("FK_SITEN_GINKOU", New Global.System.Data.DataColumn() {Me.tableGINKOU.銀行コードColumn}, New Global.System.Data.DataColumn() {Me.tableSITEN.銀行コードColumn}, false)
        Me.Relations.Add(Me.relationFK_SITEN_GINKOU)
        Me.relationFK_T担当者マスター_T部署マスター = New Global.System.Data.DataRelation("FK_T担当者マスター_T部署マスター", New Global.System.Data.DataColumn() {Me.tableT部署マスター.部署コードColumn}, New Global.System.Data.DataColumn() {Me.tableT担当者マスター.部署コードColumn}, false)
        Me.Relations.Add(Me.relationFK_T担当者マスター_T部署マスター)
        Me.relationFK_T商品マスター_T分類マスター = New Global.System.Data.DataRelation("FK_T商品マスター_T分類マスター", New Global.System.Data.DataColumn() {Me.tableT分類マスター.分類コードColumn}, New Global.System.Data.DataColumn() {Me.tableT商品マスター.分類コードColumn}, false)
        Me.Relations.Add(Me.relationFK_T商品マスター_T分類マスター)
        Me.relationFK_T入庫出庫明細データ_T入庫出庫伝票データ = New Global.System.Data.DataRelation("FK_T入庫出庫明細データ_T入庫出庫伝票データ", New Global.System.Data.DataColumn() {Me.tableT入庫出庫伝票データ.伝票番号Column}, New Global.System.Data.DataColumn() {Me.tableT入庫出庫明細データ.伝票番号Column}, false)
        Me.Relations.Add(Me.relationFK_T入庫出庫明細データ_T入庫出庫伝票データ)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeTテーブル名() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeT口座種別() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeT消費税率マスター() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ仕入件数() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ仕入最終コード() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ売上件数() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ売上最終コード() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ納品先マスターコンボ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ分類マスター() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ分類マスターコンボ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ取引先コード件数() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ取引先コード最終() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeGINKOU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeSITEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQSITEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ支店抽出() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQGINKOU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ仕入先() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ売上先() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ在庫一覧表() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ仕入帳累積() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ仕入帳当期() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ仕入入庫明細抽出() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ売上出庫明細抽出() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ掛け率マスターコンボ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeT掛け率マスター() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ取引先マスターコンボ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeT商品マスター() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ商品コード件数() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ商品コード最終() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ商品マスター() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ商品マスターコンボ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ仕入入庫明細() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ売上出庫明細() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeT抽出() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ仕入入庫伝票合計抽出() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ売上出庫伝票合計抽出() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ支払予定表補助() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ入金予定表補助() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ支払予定表() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ商品受払帳累積() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ商品受払帳当期() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Overloads Function ShouldSerializeQ仕入入庫伝票() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Tテーブル名RowChangeEventHandler(ByVal sender As Object, ByVal e As Tテーブル名RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T口座種別RowChangeEventHandler(ByVal sender As Object, ByVal e As T口座種別RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T消費税率マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T消費税率マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q仕入件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q仕入件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q仕入最終コードRowChangeEventHandler(ByVal sender As Object, ByVal e As Q仕入最終コードRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上最終コードRowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上最終コードRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q納品先マスターコンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Q納品先マスターコンボRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q分類マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As Q分類マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q分類マスターコンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Q分類マスターコンボRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q取引先コード件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q取引先コード件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q取引先コード最終RowChangeEventHandler(ByVal sender As Object, ByVal e As Q取引先コード最終RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub GINKOURowChangeEventHandler(ByVal sender As Object, ByVal e As GINKOURowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SITENRowChangeEventHandler(ByVal sender As Object, ByVal e As SITENRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub QSITENRowChangeEventHandler(ByVal sender As Object, ByVal e As QSITENRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q支店抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q支店抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub QGINKOURowChangeEventHandler(ByVal sender As Object, ByVal e As QGINKOURowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q仕入先RowChangeEventHandler(ByVal sender As Object, ByVal e As Q仕入先RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上先RowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上先RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q在庫一覧表RowChangeEventHandler(ByVal sender As Object, ByVal e As Q在庫一覧表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q仕入帳累積RowChangeEventHandler(ByVal sender As Object, ByVal e As Q仕入帳累積RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q仕入帳当期RowChangeEventHandler(ByVal sender As Object, ByVal e As Q仕入帳当期RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q仕入入庫明細抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q仕入入庫明細抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上出庫明細抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上出庫明細抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q掛け率マスターコンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Q掛け率マスターコンボRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T掛け率マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T掛け率マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q取引先マスターコンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Q取引先マスターコンボRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T商品マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T商品マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q商品コード件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q商品コード件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q商品コード最終RowChangeEventHandler(ByVal sender As Object, ByVal e As Q商品コード最終RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q商品マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As Q商品マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q商品マスターコンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Q商品マスターコンボRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q仕入入庫明細RowChangeEventHandler(ByVal sender As Object, ByVal e As Q仕入入庫明細RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上出庫明細RowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上出庫明細RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As T抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q仕入入庫伝票合計抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q仕入入庫伝票合計抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上出庫伝票合計抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上出庫伝票合計抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q支払予定表補助RowChangeEventHandler(ByVal sender As Object, ByVal e As Q支払予定表補助RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q入金予定表補助RowChangeEventHandler(ByVal sender As Object, ByVal e As Q入金予定表補助RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q支払予定表RowChangeEventHandler(ByVal sender As Object, ByVal e As Q支払予定表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q商品受払帳累積RowChangeEventHandler(ByVal sender As Object, ByVal e As Q商品受払帳累積RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q商品受払帳当期RowChangeEventHandler(ByVal sender As Object, ByVal e As Q商品受払帳当期RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q仕入入庫伝票RowChangeEventHandler(ByVal sender As Object, ByVal e As Q仕入入庫伝票RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上出庫伝票RowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上出庫伝票RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q仕入割戻明細当期RowChangeEventHandler(ByVal sender As Object, ByVal e As Q仕入割戻明細当期RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q仕入割戻明細累積RowChangeEventHandler(ByVal sender As Object, ByVal e As Q仕入割戻明細累積RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上値引明細当期RowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上値引明細当期RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上値引明細累積RowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上値引明細累積RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q商品別在庫表累積RowChangeEventHandler(ByVal sender As Object, ByVal e As Q商品別在庫表累積RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q商品別在庫表当期RowChangeEventHandler(ByVal sender As Object, ByVal e As Q商品別在庫表当期RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q在庫一覧表抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q在庫一覧表抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q翌月翌年RowChangeEventHandler(ByVal sender As Object, ByVal e As Q翌月翌年RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q通信文コード件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q通信文コード件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q通信文コード最終RowChangeEventHandler(ByVal sender As Object, ByVal e As Q通信文コード最終RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q通信文コンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Q通信文コンボRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T通信文RowChangeEventHandler(ByVal sender As Object, ByVal e As T通信文RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q取引先マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As Q取引先マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q入金予定表RowChangeEventHandler(ByVal sender As Object, ByVal e As Q入金予定表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q商品コード既使用RowChangeEventHandler(ByVal sender As Object, ByVal e As Q商品コード既使用RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q取引先コード既使用RowChangeEventHandler(ByVal sender As Object, ByVal e As Q取引先コード既使用RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q担当者コード既使用RowChangeEventHandler(ByVal sender As Object, ByVal e As Q担当者コード既使用RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q分類コード既使用RowChangeEventHandler(ByVal sender As Object, ByVal e As Q分類コード既使用RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q部署コード既使用RowChangeEventHandler(ByVal sender As Object, ByVal e As Q部署コード既使用RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T担当者マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T担当者マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T部署マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T部署マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T分類マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T分類マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q仕入入庫明細件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q仕入入庫明細件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上出庫明細件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上出庫明細件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T入庫出庫伝票データRowChangeEventHandler(ByVal sender As Object, ByVal e As T入庫出庫伝票データRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T入庫出庫明細データRowChangeEventHandler(ByVal sender As Object, ByVal e As T入庫出庫明細データRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q部署マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As Q部署マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q担当者マスターコンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Q担当者マスターコンボRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T会社情報RowChangeEventHandler(ByVal sender As Object, ByVal e As T会社情報RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T取引先期間抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As T取引先期間抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T取引先マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T取引先マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上帳RowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上帳RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上帳当期RowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上帳当期RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q売上帳累積RowChangeEventHandler(ByVal sender As Object, ByVal e As Q売上帳累積RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T締日RowChangeEventHandler(ByVal sender As Object, ByVal e As T締日RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T入金日RowChangeEventHandler(ByVal sender As Object, ByVal e As T入金日RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T分類抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As T分類抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q分類抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q分類抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q商品抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q商品抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T期間抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As T期間抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T請求書抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As T請求書抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q請求書抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q請求書抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q請求書売上ゼロRowChangeEventHandler(ByVal sender As Object, ByVal e As Q請求書売上ゼロRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q請求書累積RowChangeEventHandler(ByVal sender As Object, ByVal e As Q請求書累積RowChangeEvent)
    
End Class
