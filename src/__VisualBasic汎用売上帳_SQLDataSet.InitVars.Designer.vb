Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTテーブル名 = CType(MyBase.Tables("Tテーブル名"),Tテーブル名DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTテーブル名) Is Nothing) Then
                Me.tableTテーブル名.InitVars
            End If
        End If
        Me.tableT口座種別 = CType(MyBase.Tables("T口座種別"),T口座種別DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT口座種別) Is Nothing) Then
                Me.tableT口座種別.InitVars
            End If
        End If
        Me.tableT消費税率マスター = CType(MyBase.Tables("T消費税率マスター"),T消費税率マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT消費税率マスター) Is Nothing) Then
                Me.tableT消費税率マスター.InitVars
            End If
        End If
        Me.tableQ仕入件数 = CType(MyBase.Tables("Q仕入件数"),Q仕入件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ仕入件数) Is Nothing) Then
                Me.tableQ仕入件数.InitVars
            End If
        End If
        Me.tableQ仕入最終コード = CType(MyBase.Tables("Q仕入最終コード"),Q仕入最終コードDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ仕入最終コード) Is Nothing) Then
                Me.tableQ仕入最終コード.InitVars
            End If
        End If
        Me.tableQ売上件数 = CType(MyBase.Tables("Q売上件数"),Q売上件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上件数) Is Nothing) Then
                Me.tableQ売上件数.InitVars
            End If
        End If
        Me.tableQ売上最終コード = CType(MyBase.Tables("Q売上最終コード"),Q売上最終コードDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上最終コード) Is Nothing) Then
                Me.tableQ売上最終コード.InitVars
            End If
        End If
        Me.tableQ納品先マスターコンボ = CType(MyBase.Tables("Q納品先マスターコンボ"),Q納品先マスターコンボDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ納品先マスターコンボ) Is Nothing) Then
                Me.tableQ納品先マスターコンボ.InitVars
            End If
        End If
        Me.tableQ分類マスター = CType(MyBase.Tables("Q分類マスター"),Q分類マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ分類マスター) Is Nothing) Then
                Me.tableQ分類マスター.InitVars
            End If
        End If
        Me.tableQ分類マスターコンボ = CType(MyBase.Tables("Q分類マスターコンボ"),Q分類マスターコンボDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ分類マスターコンボ) Is Nothing) Then
                Me.tableQ分類マスターコンボ.InitVars
            End If
        End If
        Me.tableQ取引先コード件数 = CType(MyBase.Tables("Q取引先コード件数"),Q取引先コード件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ取引先コード件数) Is Nothing) Then
                Me.tableQ取引先コード件数.InitVars
            End If
        End If
        Me.tableQ取引先コード最終 = CType(MyBase.Tables("Q取引先コード最終"),Q取引先コード最終DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ取引先コード最終) Is Nothing) Then
                Me.tableQ取引先コード最終.InitVars
            End If
        End If
        Me.tableGINKOU = CType(MyBase.Tables("GINKOU"),GINKOUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGINKOU) Is Nothing) Then
                Me.tableGINKOU.InitVars
            End If
        End If
        Me.tableSITEN = CType(MyBase.Tables("SITEN"),SITENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSITEN) Is Nothing) Then
                Me.tableSITEN.InitVars
            End If
        End If
        Me.tableQSITEN = CType(MyBase.Tables("QSITEN"),QSITENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQSITEN) Is Nothing) Then
                Me.tableQSITEN.InitVars
            End If
        End If
        Me.tableQ支店抽出 = CType(MyBase.Tables("Q支店抽出"),Q支店抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ支店抽出) Is Nothing) Then
                Me.tableQ支店抽出.InitVars
            End If
        End If
        Me.tableQGINKOU = CType(MyBase.Tables("QGINKOU"),QGINKOUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQGINKOU) Is Nothing) Then
                Me.tableQGINKOU.InitVars
            End If
        End If
        Me.tableQ仕入先 = CType(MyBase.Tables("Q仕入先"),Q仕入先DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ仕入先) Is Nothing) Then
                Me.tableQ仕入先.InitVars
            End If
        End If
        Me.tableQ売上先 = CType(MyBase.Tables("Q売上先"),Q売上先DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上先) Is Nothing) Then
                Me.tableQ売上先.InitVars
            End If
        End If
        Me.tableQ在庫一覧表 = CType(MyBase.Tables("Q在庫一覧表"),Q在庫一覧表DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ在庫一覧表) Is Nothing) Then
                Me.tableQ在庫一覧表.InitVars
            End If
        End If
        Me.tableQ仕入帳累積 = CType(MyBase.Tables("Q仕入帳累積"),Q仕入帳累積DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ仕入帳累積) Is Nothing) Then
                Me.tableQ仕入帳累積.InitVars
            End If
        End If
        Me.tableQ仕入帳当期 = CType(MyBase.Tables("Q仕入帳当期"),Q仕入帳当期DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ仕入帳当期) Is Nothing) Then
                Me.tableQ仕入帳当期.InitVars
            End If
        End If
        Me.tableQ仕入入庫明細抽出 = CType(MyBase.Tables("Q仕入入庫明細抽出"),Q仕入入庫明細抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ仕入入庫明細抽出) Is Nothing) Then
                Me.tableQ仕入入庫明細抽出.InitVars
            End If
        End If
        Me.tableQ売上出庫明細抽出 = CType(MyBase.Tables("Q売上出庫明細抽出"),Q売上出庫明細抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上出庫明細抽出) Is Nothing) Then
                Me.tableQ売上出庫明細抽出.InitVars
            End If
        End If
        Me.tableQ掛け率マスターコンボ = CType(MyBase.Tables("Q掛け率マスターコンボ"),Q掛け率マスターコンボDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ掛け率マスターコンボ) Is Nothing) Then
                Me.tableQ掛け率マスターコンボ.InitVars
            End If
        End If
        Me.tableT掛け率マスター = CType(MyBase.Tables("T掛け率マスター"),T掛け率マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT掛け率マスター) Is Nothing) Then
                Me.tableT掛け率マスター.InitVars
            End If
        End If
        Me.tableQ取引先マスターコンボ = CType(MyBase.Tables("Q取引先マスターコンボ"),Q取引先マスターコンボDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ取引先マスターコンボ) Is Nothing) Then
                Me.tableQ取引先マスターコンボ.InitVars
            End If
        End If
        Me.tableT商品マスター = CType(MyBase.Tables("T商品マスター"),T商品マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT商品マスター) Is Nothing) Then
                Me.tableT商品マスター.InitVars
            End If
        End If
        Me.tableQ商品コード件数 = CType(MyBase.Tables("Q商品コード件数"),Q商品コード件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ商品コード件数) Is Nothing) Then
                Me.tableQ商品コード件数.InitVars
            End If
        End If
        Me.tableQ商品コード最終 = CType(MyBase.Tables("Q商品コード最終"),Q商品コード最終DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ商品コード最終) Is Nothing) Then
                Me.tableQ商品コード最終.InitVars
            End If
        End If
        Me.tableQ商品マスター = CType(MyBase.Tables("Q商品マスター"),Q商品マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ商品マスター) Is Nothing) Then
                Me.tableQ商品マスター.InitVars
            End If
        End If
        Me.tableQ商品マスターコンボ = CType(MyBase.Tables("Q商品マスターコンボ"),Q商品マスターコンボDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ商品マスターコンボ) Is Nothing) Then
                Me.tableQ商品マスターコンボ.InitVars
            End If
        End If
        Me.tableQ仕入入庫明細 = CType(MyBase.Tables("Q仕入入庫明細"),Q仕入入庫明細DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ仕入入庫明細) Is Nothing) Then
                Me.tableQ仕入入庫明細.InitVars
            End If
        End If
        Me.tableQ売上出庫明細 = CType(MyBase.Tables("Q売上出庫明細"),Q売上出庫明細DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上出庫明細) Is Nothing) Then
                Me.tableQ売上出庫明細.InitVars
            End If
        End If
        Me.tableT抽出 = CType(MyBase.Tables("T抽出"),T抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT抽出) Is Nothing) Then
                Me.tableT抽出.InitVars
            End If
        End If
        Me.tableQ仕入入庫伝票合計抽出 = CType(MyBase.Tables("Q仕入入庫伝票合計抽出"),Q仕入入庫伝票合計抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ仕入入庫伝票合計抽出) Is Nothing) Then
                Me.tableQ仕入入庫伝票合計抽出.InitVars
            End If
        End If
        Me.tableQ売上出庫伝票合計抽出 = CType(MyBase.Tables("Q売上出庫伝票合計抽出"),Q売上出庫伝票合計抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上出庫伝票合計抽出) Is Nothing) Then
                Me.tableQ売上出庫伝票合計抽出.InitVars
            End If
        End If
        Me.tableQ支払予定表補助 = CType(MyBase.Tables("Q支払予定表補助"),Q支払予定表補助DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ支払予定表補助) Is Nothing) Then
                Me.tableQ支払予定表補助.InitVars
            End If
        End If
        Me.tableQ入金予定表補助 = CType(MyBase.Tables("Q入金予定表補助"),Q入金予定表補助DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ入金予定表補助) Is Nothing) Then
                Me.tableQ入金予定表補助.InitVars
            End If
        End If
        Me.tableQ支払予定表 = CType(MyBase.Tables("Q支払予定表"),Q支払予定表DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ支払予定表) Is Nothing) Then
                Me.tableQ支払予定表.InitVars
            End If
        End If
        Me.tableQ商品受払帳累積 = CType(MyBase.Tables("Q商品受払帳累積"),Q商品受払帳累積DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ商品受払帳累積) Is Nothing) Then
                Me.tableQ商品受払帳累積.InitVars
            End If
        End If
        Me.tableQ商品受払帳当期 = CType(MyBase.Tables("Q商品受払帳当期"),Q商品受払帳当期DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ商品受払帳当期) Is Nothing) Then
                Me.tableQ商品受払帳当期.InitVars
            End If
        End If
        Me.tableQ仕入入庫伝票 = CType(MyBase.Tables("Q仕入入庫伝票"),Q仕入入庫伝票DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ仕入入庫伝票) Is Nothing) Then
                Me.tableQ仕入入庫伝票.InitVars
            End If
        End If
        Me.tableQ売上出庫伝票 = CType(MyBase.Tables("Q売上出庫伝票"),Q売上出庫伝票DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上出庫伝票) Is Nothing) Then
                Me.tableQ売上出庫伝票.InitVars
            End If
        End If
        Me.tableQ仕入割戻明細当期 = CType(MyBase.Tables("Q仕入割戻明細当期"),Q仕入割戻明細当期DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ仕入割戻明細当期) Is Nothing) Then
                Me.tableQ仕入割戻明細当期.InitVars
            End If
        End If
        Me.tableQ仕入割戻明細累積 = CType(MyBase.Tables("Q仕入割戻明細累積"),Q仕入割戻明細累積DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ仕入割戻明細累積) Is Nothing) Then
                Me.tableQ仕入割戻明細累積.InitVars
            End If
        End If
        Me.tableQ売上値引明細当期 = CType(MyBase.Tables("Q売上値引明細当期"),Q売上値引明細当期DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上値引明細当期) Is Nothing) Then
                Me.tableQ売上値引明細当期.InitVars
            End If
        End If
        Me.tableQ売上値引明細累積 = CType(MyBase.Tables("Q売上値引明細累積"),Q売上値引明細累積DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上値引明細累積) Is Nothing) Then
                Me.tableQ売上値引明細累積.InitVars
            End If
        End If
        Me.tableQ商品別在庫表累積 = CType(MyBase.Tables("Q商品別在庫表累積"),Q商品別在庫表累積DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ商品別在庫表累積) Is Nothing) Then
                Me.tableQ商品別在庫表累積.InitVars
            End If
        End If
        Me.tableQ商品別在庫表当期 = CType(MyBase.Tables("Q商品別在庫表当期"),Q商品別在庫表当期DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ商品別在庫表当期) Is Nothing) Then
                Me.tableQ商品別在庫表当期.InitVars
            End If
        End If
        Me.tableQ在庫一覧表抽出 = CType(MyBase.Tables("Q在庫一覧表抽出"),Q在庫一覧表抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ在庫一覧表抽出) Is Nothing) Then
                Me.tableQ在庫一覧表抽出.InitVars
            End If
        End If
        Me.tableQ翌月翌年 = CType(MyBase.Tables("Q翌月翌年"),Q翌月翌年DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ翌月翌年) Is Nothing) Then
                Me.tableQ翌月翌年.InitVars
            End If
        End If
        Me.tableQ通信文コード件数 = CType(MyBase.Tables("Q通信文コード件数"),Q通信文コード件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ通信文コード件数) Is Nothing) Then
                Me.tableQ通信文コード件数.InitVars
            End If
        End If
        Me.tableQ通信文コード最終 = CType(MyBase.Tables("Q通信文コード最終"),Q通信文コード最終DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ通信文コード最終) Is Nothing) Then
                Me.tableQ通信文コード最終.InitVars
            End If
        End If
        Me.tableQ通信文コンボ = CType(MyBase.Tables("Q通信文コンボ"),Q通信文コンボDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ通信文コンボ) Is Nothing) Then
                Me.tableQ通信文コンボ.InitVars
            End If
        End If
        Me.tableT通信文 = CType(MyBase.Tables("T通信文"),T通信文DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT通信文) Is Nothing) Then
                Me.tableT通信文.InitVars
            End If
        End If
        Me.tableQ取引先マスター = CType(MyBase.Tables("Q取引先マスター"),Q取引先マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ取引先マスター) Is Nothing) Then
                Me.tableQ取引先マスター.InitVars
            End If
        End If
        Me.tableQ入金予定表 = CType(MyBase.Tables("Q入金予定表"),Q入金予定表DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ入金予定表) Is Nothing) Then
                Me.tableQ入金予定表.InitVars
            End If
        End If
        Me.tableQ商品コード既使用 = CType(MyBase.Tables("Q商品コード既使用"),Q商品コード既使用DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ商品コード既使用) Is Nothing) Then
                Me.tableQ商品コード既使用.InitVars
            End If
        End If
        Me.tableQ取引先コード既使用 = CType(MyBase.Tables("Q取引先コード既使用"),Q取引先コード既使用DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ取引先コード既使用) Is Nothing) Then
                Me.tableQ取引先コード既使用.InitVars
            End If
        End If
        Me.tableQ担当者コード既使用 = CType(MyBase.Tables("Q担当者コード既使用"),Q担当者コード既使用DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ担当者コード既使用) Is Nothing) Then
                Me.tableQ担当者コード既使用.InitVars
            End If
        End If
        Me.tableQ分類コード既使用 = CType(MyBase.Tables("Q分類コード既使用"),Q分類コード既使用DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ分類コード既使用) Is Nothing) Then
                Me.tableQ分類コード既使用.InitVars
            End If
        End If
        Me.tableQ部署コード既使用 = CType(MyBase.Tables("Q部署コード既使用"),Q部署コード既使用DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ部署コード既使用) Is Nothing) Then
                Me.tableQ部署コード既使用.InitVars
            End If
        End If
        Me.tableT担当者マスター = CType(MyBase.Tables("T担当者マスター"),T担当者マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT担当者マスター) Is Nothing) Then
                Me.tableT担当者マスター.InitVars
            End If
        End If
        Me.tableT部署マスター = CType(MyBase.Tables("T部署マスター"),T部署マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT部署マスター) Is Nothing) Then
                Me.tableT部署マスター.InitVars
            End If
        End If
        Me.tableT分類マスター = CType(MyBase.Tables("T分類マスター"),T分類マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT分類マスター) Is Nothing) Then
                Me.tableT分類マスター.InitVars
            End If
        End If
        Me.tableQ仕入入庫明細件数 = CType(MyBase.Tables("Q仕入入庫明細件数"),Q仕入入庫明細件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ仕入入庫明細件数) Is Nothing) Then
                Me.tableQ仕入入庫明細件数.InitVars
            End If
        End If
        Me.tableQ売上出庫明細件数 = CType(MyBase.Tables("Q売上出庫明細件数"),Q売上出庫明細件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上出庫明細件数) Is Nothing) Then
                Me.tableQ売上出庫明細件数.InitVars
            End If
        End If
        Me.tableT入庫出庫伝票データ = CType(MyBase.Tables("T入庫出庫伝票データ"),T入庫出庫伝票データDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT入庫出庫伝票データ) Is Nothing) Then
                Me.tableT入庫出庫伝票データ.InitVars
            End If
        End If
        Me.tableT入庫出庫明細データ = CType(MyBase.Tables("T入庫出庫明細データ"),T入庫出庫明細データDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT入庫出庫明細データ) Is Nothing) Then
                Me.tableT入庫出庫明細データ.InitVars
            End If
        End If
        Me.tableQ部署マスター = CType(MyBase.Tables("Q部署マスター"),Q部署マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ部署マスター) Is Nothing) Then
                Me.tableQ部署マスター.InitVars
            End If
        End If
        Me.tableQ担当者マスターコンボ = CType(MyBase.Tables("Q担当者マスターコンボ"),Q担当者マスターコンボDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ担当者マスターコンボ) Is Nothing) Then
                Me.tableQ担当者マスターコンボ.InitVars
            End If
        End If
        Me.tableT会社情報 = CType(MyBase.Tables("T会社情報"),T会社情報DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT会社情報) Is Nothing) Then
                Me.tableT会社情報.InitVars
            End If
        End If
        Me.tableT取引先期間抽出 = CType(MyBase.Tables("T取引先期間抽出"),T取引先期間抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT取引先期間抽出) Is Nothing) Then
                Me.tableT取引先期間抽出.InitVars
            End If
        End If
        Me.tableT取引先マスター = CType(MyBase.Tables("T取引先マスター"),T取引先マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT取引先マスター) Is Nothing) Then
                Me.tableT取引先マスター.InitVars
            End If
        End If
        Me.tableQ売上帳 = CType(MyBase.Tables("Q売上帳"),Q売上帳DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上帳) Is Nothing) Then
                Me.tableQ売上帳.InitVars
            End If
        End If
        Me.tableQ売上帳当期 = CType(MyBase.Tables("Q売上帳当期"),Q売上帳当期DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上帳当期) Is Nothing) Then
                Me.tableQ売上帳当期.InitVars
            End If
        End If
        Me.tableQ売上帳累積 = CType(MyBase.Tables("Q売上帳累積"),Q売上帳累積DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ売上帳累積) Is Nothing) Then
                Me.tableQ売上帳累積.InitVars
            End If
        End If
        Me.tableT締日 = CType(MyBase.Tables("T締日"),T締日DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT締日) Is Nothing) Then
                Me.tableT締日.InitVars
            End If
        End If
        Me.tableT入金日 = CType(MyBase.Tables("T入金日"),T入金日DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT入金日) Is Nothing) Then
                Me.tableT入金日.InitVars
            End If
        End If
        Me.tableT分類抽出 = CType(MyBase.Tables("T分類抽出"),T分類抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT分類抽出) Is Nothing) Then
                Me.tableT分類抽出.InitVars
            End If
        End If
        Me.tableQ分類抽出 = CType(MyBase.Tables("Q分類抽出"),Q分類抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ分類抽出) Is Nothing) Then
                Me.tableQ分類抽出.InitVars
            End If
        End If
        Me.tableQ商品抽出 = CType(MyBase.Tables("Q商品抽出"),Q商品抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ商品抽出) Is Nothing) Then
                Me.tableQ商品抽出.InitVars
            End If
        End If
        Me.tableT期間抽出 = CType(MyBase.Tables("T期間抽出"),T期間抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT期間抽出) Is Nothing) Then
                Me.tableT期間抽出.InitVars
            End If
        End If
        Me.tableT請求書抽出 = CType(MyBase.Tables("T請求書抽出"),T請求書抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT請求書抽出) Is Nothing) Then
                Me.tableT請求書抽出.InitVars
            End If
        End If
        Me.tableQ請求書抽出 = CType(MyBase.Tables("Q請求書抽出"),Q請求書抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ請求書抽出) Is Nothing) Then
                Me.tableQ請求書抽出.InitVars
            End If
        End If
        Me.tableQ請求書売上ゼロ = CType(MyBase.Tables("Q請求書売上ゼロ"),Q請求書売上ゼロDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ請求書売上ゼロ) Is Nothing) Then
                Me.tableQ請求書売上ゼロ.InitVars
            End If
        End If
        Me.tableQ請求書累積 = CType(MyBase.Tables("Q請求書累積"),Q請求書累積DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ請求書累積) Is Nothing) Then
                Me.tableQ請求書累積.InitVars
            End If
        End If
        Me.relationFK_SITEN_GINKOU = Me.Relations("FK_SITEN_GINKOU")
        Me.relationFK_T担当者マスター_T部署マスター = Me.Relations("FK_T担当者マスター_T部署マスター")
        Me.relationFK_T商品マスター_T分類マスター = Me.Relations("FK_T商品マスター_T分類マスター")
        Me.relationFK_T入庫出庫明細データ_T入庫出庫伝票データ = Me.Relations("FK_T入庫出庫明細データ_T入庫出庫伝票データ")
    End Sub
    
End Class
