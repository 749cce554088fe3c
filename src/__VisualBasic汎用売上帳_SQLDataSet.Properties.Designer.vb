Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Tテーブル名")) Is Nothing) Then
                MyBase.Tables.Add(New Tテーブル名DataTable(ds.Tables("Tテーブル名")))
            End If
            If (Not (ds.Tables("T口座種別")) Is Nothing) Then
                MyBase.Tables.Add(New T口座種別DataTable(ds.Tables("T口座種別")))
            End If
            If (Not (ds.Tables("T消費税率マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T消費税率マスターDataTable(ds.Tables("T消費税率マスター")))
            End If
            If (Not (ds.Tables("Q仕入件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q仕入件数DataTable(ds.Tables("Q仕入件数")))
            End If
            If (Not (ds.Tables("Q仕入最終コード")) Is Nothing) Then
                MyBase.Tables.Add(New Q仕入最終コードDataTable(ds.Tables("Q仕入最終コード")))
            End If
            If (Not (ds.Tables("Q売上件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上件数DataTable(ds.Tables("Q売上件数")))
            End If
            If (Not (ds.Tables("Q売上最終コード")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上最終コードDataTable(ds.Tables("Q売上最終コード")))
            End If
            If (Not (ds.Tables("Q納品先マスターコンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Q納品先マスターコンボDataTable(ds.Tables("Q納品先マスターコンボ")))
            End If
            If (Not (ds.Tables("Q分類マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q分類マスターDataTable(ds.Tables("Q分類マスター")))
            End If
            If (Not (ds.Tables("Q分類マスターコンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Q分類マスターコンボDataTable(ds.Tables("Q分類マスターコンボ")))
            End If
            If (Not (ds.Tables("Q取引先コード件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q取引先コード件数DataTable(ds.Tables("Q取引先コード件数")))
            End If
            If (Not (ds.Tables("Q取引先コード最終")) Is Nothing) Then
                MyBase.Tables.Add(New Q取引先コード最終DataTable(ds.Tables("Q取引先コード最終")))
            End If
            If (Not (ds.Tables("GINKOU")) Is Nothing) Then
                MyBase.Tables.Add(New GINKOUDataTable(ds.Tables("GINKOU")))
            End If
            If (Not (ds.Tables("SITEN")) Is Nothing) Then
                MyBase.Tables.Add(New SITENDataTable(ds.Tables("SITEN")))
            End If
            If (Not (ds.Tables("QSITEN")) Is Nothing) Then
                MyBase.Tables.Add(New QSITENDataTable(ds.Tables("QSITEN")))
            End If
            If (Not (ds.Tables("Q支店抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q支店抽出DataTable(ds.Tables("Q支店抽出")))
            End If
            If (Not (ds.Tables("QGINKOU")) Is Nothing) Then
                MyBase.Tables.Add(New QGINKOUDataTable(ds.Tables("QGINKOU")))
            End If
            If (Not (ds.Tables("Q仕入先")) Is Nothing) Then
                MyBase.Tables.Add(New Q仕入先DataTable(ds.Tables("Q仕入先")))
            End If
            If (Not (ds.Tables("Q売上先")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上先DataTable(ds.Tables("Q売上先")))
            End If
            If (Not (ds.Tables("Q在庫一覧表")) Is Nothing) Then
                MyBase.Tables.Add(New Q在庫一覧表DataTable(ds.Tables("Q在庫一覧表")))
            End If
            If (Not (ds.Tables("Q仕入帳累積")) Is Nothing) Then
                MyBase.Tables.Add(New Q仕入帳累積DataTable(ds.Tables("Q仕入帳累積")))
            End If
            If (Not (ds.Tables("Q仕入帳当期")) Is Nothing) Then
                MyBase.Tables.Add(New Q仕入帳当期DataTable(ds.Tables("Q仕入帳当期")))
            End If
            If (Not (ds.Tables("Q仕入入庫明細抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q仕入入庫明細抽出DataTable(ds.Tables("Q仕入入庫明細抽出")))
            End If
            If (Not (ds.Tables("Q売上出庫明細抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上出庫明細抽出DataTable(ds.Tables("Q売上出庫明細抽出")))
            End If
            If (Not (ds.Tables("Q掛け率マスターコンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Q掛け率マスターコンボDataTable(ds.Tables("Q掛け率マスターコンボ")))
            End If
            If (Not (ds.Tables("T掛け率マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T掛け率マスターDataTable(ds.Tables("T掛け率マスター")))
            End If
            If (Not (ds.Tables("Q取引先マスターコンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Q取引先マスターコンボDataTable(ds.Tables("Q取引先マスターコンボ")))
            End If
            If (Not (ds.Tables("T商品マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T商品マスターDataTable(ds.Tables("T商品マスター")))
            End If
            If (Not (ds.Tables("Q商品コード件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q商品コード件数DataTable(ds.Tables("Q商品コード件数")))
            End If
            If (Not (ds.Tables("Q商品コード最終")) Is Nothing) Then
                MyBase.Tables.Add(New Q商品コード最終DataTable(ds.Tables("Q商品コード最終")))
            End If
            If (Not (ds.Tables("Q商品マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q商品マスターDataTable(ds.Tables("Q商品マスター")))
            End If
            If (Not (ds.Tables("Q商品マスターコンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Q商品マスターコンボDataTable(ds.Tables("Q商品マスターコンボ")))
            End If
            If (Not (ds.Tables("Q仕入入庫明細")) Is Nothing) Then
                MyBase.Tables.Add(New Q仕入入庫明細DataTable(ds.Tables("Q仕入入庫明細")))
            End If
            If (Not (ds.Tables("Q売上出庫明細")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上出庫明細DataTable(ds.Tables("Q売上出庫明細")))
            End If
            If (Not (ds.Tables("T抽出")) Is Nothing) Then
                MyBase.Tables.Add(New T抽出DataTable(ds.Tables("T抽出")))
            End If
            If (Not (ds.Tables("Q仕入入庫伝票合計抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q仕入入庫伝票合計抽出DataTable(ds.Tables("Q仕入入庫伝票合計抽出")))
            End If
            If (Not (ds.Tables("Q売上出庫伝票合計抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上出庫伝票合計抽出DataTable(ds.Tables("Q売上出庫伝票合計抽出")))
            End If
            If (Not (ds.Tables("Q支払予定表補助")) Is Nothing) Then
                MyBase.Tables.Add(New Q支払予定表補助DataTable(ds.Tables("Q支払予定表補助")))
            End If
            If (Not (ds.Tables("Q入金予定表補助")) Is Nothing) Then
                MyBase.Tables.Add(New Q入金予定表補助DataTable(ds.Tables("Q入金予定表補助")))
            End If
            If (Not (ds.Tables("Q支払予定表")) Is Nothing) Then
                MyBase.Tables.Add(New Q支払予定表DataTable(ds.Tables("Q支払予定表")))
            End If
            If (Not (ds.Tables("Q商品受払帳累積")) Is Nothing) Then
                MyBase.Tables.Add(New Q商品受払帳累積DataTable(ds.Tables("Q商品受払帳累積")))
            End If
            If (Not (ds.Tables("Q商品受払帳当期")) Is Nothing) Then
                MyBase.Tables.Add(New Q商品受払帳当期DataTable(ds.Tables("Q商品受払帳当期")))
            End If
            If (Not (ds.Tables("Q仕入入庫伝票")) Is Nothing) Then
                MyBase.Tables.Add(New Q仕入入庫伝票DataTable(ds.Tables("Q仕入入庫伝票")))
            End If
            If (Not (ds.Tables("Q売上出庫伝票")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上出庫伝票DataTable(ds.Tables("Q売上出庫伝票")))
            End If
            If (Not (ds.Tables("Q仕入割戻明細当期")) Is Nothing) Then
                MyBase.Tables.Add(New Q仕入割戻明細当期DataTable(ds.Tables("Q仕入割戻明細当期")))
            End If
            If (Not (ds.Tables("Q仕入割戻明細累積")) Is Nothing) Then
                MyBase.Tables.Add(New Q仕入割戻明細累積DataTable(ds.Tables("Q仕入割戻明細累積")))
            End If
            If (Not (ds.Tables("Q売上値引明細当期")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上値引明細当期DataTable(ds.Tables("Q売上値引明細当期")))
            End If
            If (Not (ds.Tables("Q売上値引明細累積")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上値引明細累積DataTable(ds.Tables("Q売上値引明細累積")))
            End If
            If (Not (ds.Tables("Q商品別在庫表累積")) Is Nothing) Then
                MyBase.Tables.Add(New Q商品別在庫表累積DataTable(ds.Tables("Q商品別在庫表累積")))
            End If
            If (Not (ds.Tables("Q商品別在庫表当期")) Is Nothing) Then
                MyBase.Tables.Add(New Q商品別在庫表当期DataTable(ds.Tables("Q商品別在庫表当期")))
            End If
            If (Not (ds.Tables("Q在庫一覧表抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q在庫一覧表抽出DataTable(ds.Tables("Q在庫一覧表抽出")))
            End If
            If (Not (ds.Tables("Q翌月翌年")) Is Nothing) Then
                MyBase.Tables.Add(New Q翌月翌年DataTable(ds.Tables("Q翌月翌年")))
            End If
            If (Not (ds.Tables("Q通信文コード件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q通信文コード件数DataTable(ds.Tables("Q通信文コード件数")))
            End If
            If (Not (ds.Tables("Q通信文コード最終")) Is Nothing) Then
                MyBase.Tables.Add(New Q通信文コード最終DataTable(ds.Tables("Q通信文コード最終")))
            End If
            If (Not (ds.Tables("Q通信文コンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Q通信文コンボDataTable(ds.Tables("Q通信文コンボ")))
            End If
            If (Not (ds.Tables("T通信文")) Is Nothing) Then
                MyBase.Tables.Add(New T通信文DataTable(ds.Tables("T通信文")))
            End If
            If (Not (ds.Tables("Q取引先マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q取引先マスターDataTable(ds.Tables("Q取引先マスター")))
            End If
            If (Not (ds.Tables("Q入金予定表")) Is Nothing) Then
                MyBase.Tables.Add(New Q入金予定表DataTable(ds.Tables("Q入金予定表")))
            End If
            If (Not (ds.Tables("Q商品コード既使用")) Is Nothing) Then
                MyBase.Tables.Add(New Q商品コード既使用DataTable(ds.Tables("Q商品コード既使用")))
            End If
            If (Not (ds.Tables("Q取引先コード既使用")) Is Nothing) Then
                MyBase.Tables.Add(New Q取引先コード既使用DataTable(ds.Tables("Q取引先コード既使用")))
            End If
            If (Not (ds.Tables("Q担当者コード既使用")) Is Nothing) Then
                MyBase.Tables.Add(New Q担当者コード既使用DataTable(ds.Tables("Q担当者コード既使用")))
            End If
            If (Not (ds.Tables("Q分類コード既使用")) Is Nothing) Then
                MyBase.Tables.Add(New Q分類コード既使用DataTable(ds.Tables("Q分類コード既使用")))
            End If
            If (Not (ds.Tables("Q部署コード既使用")) Is Nothing) Then
                MyBase.Tables.Add(New Q部署コード既使用DataTable(ds.Tables("Q部署コード既使用")))
            End If
            If (Not (ds.Tables("T担当者マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T担当者マスターDataTable(ds.Tables("T担当者マスター")))
            End If
            If (Not (ds.Tables("T部署マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T部署マスターDataTable(ds.Tables("T部署マスター")))
            End If
            If (Not (ds.Tables("T分類マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T分類マスターDataTable(ds.Tables("T分類マスター")))
            End If
            If (Not (ds.Tables("Q仕入入庫明細件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q仕入入庫明細件数DataTable(ds.Tables("Q仕入入庫明細件数")))
            End If
            If (Not (ds.Tables("Q売上出庫明細件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上出庫明細件数DataTable(ds.Tables("Q売上出庫明細件数")))
            End If
            If (Not (ds.Tables("T入庫出庫伝票データ")) Is Nothing) Then
                MyBase.Tables.Add(New T入庫出庫伝票データDataTable(ds.Tables("T入庫出庫伝票データ")))
            End If
            If (Not (ds.Tables("T入庫出庫明細データ")) Is Nothing) Then
                MyBase.Tables.Add(New T入庫出庫明細データDataTable(ds.Tables("T入庫出庫明細データ")))
            End If
            If (Not (ds.Tables("Q部署マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q部署マスターDataTable(ds.Tables("Q部署マスター")))
            End If
            If (Not (ds.Tables("Q担当者マスターコンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Q担当者マスターコンボDataTable(ds.Tables("Q担当者マスターコンボ")))
            End If
            If (Not (ds.Tables("T会社情報")) Is Nothing) Then
                MyBase.Tables.Add(New T会社情報DataTable(ds.Tables("T会社情報")))
            End If
            If (Not (ds.Tables("T取引先期間抽出")) Is Nothing) Then
                MyBase.Tables.Add(New T取引先期間抽出DataTable(ds.Tables("T取引先期間抽出")))
            End If
            If (Not (ds.Tables("T取引先マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T取引先マスターDataTable(ds.Tables("T取引先マスター")))
            End If
            If (Not (ds.Tables("Q売上帳")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上帳DataTable(ds.Tables("Q売上帳")))
            End If
            If (Not (ds.Tables("Q売上帳当期")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上帳当期DataTable(ds.Tables("Q売上帳当期")))
            End If
            If (Not (ds.Tables("Q売上帳累積")) Is Nothing) Then
                MyBase.Tables.Add(New Q売上帳累積DataTable(ds.Tables("Q売上帳累積")))
            End If
            If (Not (ds.Tables("T締日")) Is Nothing) Then
                MyBase.Tables.Add(New T締日DataTable(ds.Tables("T締日")))
            End If
            If (Not (ds.Tables("T入金日")) Is Nothing) Then
                MyBase.Tables.Add(New T入金日DataTable(ds.Tables("T入金日")))
            End If
            If (Not (ds.Tables("T分類抽出")) Is Nothing) Then
                MyBase.Tables.Add(New T分類抽出DataTable(ds.Tables("T分類抽出")))
            End If
            If (Not (ds.Tables("Q分類抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q分類抽出DataTable(ds.Tables("Q分類抽出")))
            End If
            If (Not (ds.Tables("Q商品抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q商品抽出DataTable(ds.Tables("Q商品抽出")))
            End If
            If (Not (ds.Tables("T期間抽出")) Is Nothing) Then
                MyBase.Tables.Add(New T期間抽出DataTable(ds.Tables("T期間抽出")))
            End If
            If (Not (ds.Tables("T請求書抽出")) Is Nothing) Then
                MyBase.Tables.Add(New T請求書抽出DataTable(ds.Tables("T請求書抽出")))
            End If
            If (Not (ds.Tables("Q請求書抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q請求書抽出DataTable(ds.Tables("Q請求書抽出")))
            End If
            If (Not (ds.Tables("Q請求書売上ゼロ")) Is Nothing) Then
                MyBase.Tables.Add(New Q請求書売上ゼロDataTable(ds.Tables("Q請求書売上ゼロ")))
            End If
            If (Not (ds.Tables("Q請求書累積")) Is Nothing) Then
                MyBase.Tables.Add(New Q請求書累積DataTable(ds.Tables("Q請求書累積")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tテーブル名() As Tテーブル名DataTable
        Get
            Return Me.tableTテーブル名
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T口座種別() As T口座種別DataTable
        Get
            Return Me.tableT口座種別
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T消費税率マスター() As T消費税率マスターDataTable
        Get
            Return Me.tableT消費税率マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q仕入件数() As Q仕入件数DataTable
        Get
            Return Me.tableQ仕入件数
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q仕入最終コード() As Q仕入最終コードDataTable
        Get
            Return Me.tableQ仕入最終コード
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q売上件数() As Q売上件数DataTable
        Get
            Return Me.tableQ売上件数
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q売上最終コード() As Q売上最終コードDataTable
        Get
            Return Me.tableQ売上最終コード
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q納品先マスターコンボ() As Q納品先マスターコンボDataTable
        Get
            Return Me.tableQ納品先マスターコンボ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q分類マスター() As Q分類マスターDataTable
        Get
            Return Me.tableQ分類マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q分類マスターコンボ() As Q分類マスターコンボDataTable
        Get
            Return Me.tableQ分類マスターコンボ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q取引先コード件数() As Q取引先コード件数DataTable
        Get
            Return Me.tableQ取引先コード件数
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q取引先コード最終() As Q取引先コード最終DataTable
        Get
            Return Me.tableQ取引先コード最終
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GINKOU() As GINKOUDataTable
        Get
            Return Me.tableGINKOU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SITEN() As SITENDataTable
        Get
            Return Me.tableSITEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QSITEN() As QSITENDataTable
        Get
            Return Me.tableQSITEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q支店抽出() As Q支店抽出DataTable
        Get
            Return Me.tableQ支店抽出
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QGINKOU() As QGINKOUDataTable
        Get
            Return Me.tableQGINKOU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q仕入入庫明細抽出() As Q仕入入庫明細抽出DataTable
        Get
            Return Me.tableQ仕入入庫明細抽出
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q売上出庫明細抽出() As Q売上出庫明細抽出DataTable
        Get
            Return Me.tableQ売上出庫明細抽出
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q掛け率マスターコンボ() As Q掛け率マスターコンボDataTable
        Get
            Return Me.tableQ掛け率マスターコンボ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q取引先マスターコンボ() As Q取引先マスターコンボDataTable
        Get
            Return Me.tableQ取引先マスターコンボ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T商品マスター() As T商品マスターDataTable
        Get
            Return Me.tableT商品マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q商品マスターコンボ() As Q商品マスターコンボDataTable
        Get
            Return Me.tableQ商品マスターコンボ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q仕入入庫明細() As Q仕入入庫明細DataTable
        Get
            Return Me.tableQ仕入入庫明細
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q売上出庫明細() As Q売上出庫明細DataTable
        Get
            Return Me.tableQ売上出庫明細
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q仕入入庫伝票合計抽出() As Q仕入入庫伝票合計抽出DataTable
        Get
            Return Me.tableQ仕入入庫伝票合計抽出
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q売上出庫伝票合計抽出() As Q売上出庫伝票合計抽出DataTable
        Get
            Return Me.tableQ売上出庫伝票合計抽出
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q仕入入庫伝票() As Q仕入入庫伝票DataTable
        Get
            Return Me.tableQ仕入入庫伝票
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q売上出庫伝票() As Q売上出庫伝票DataTable
        Get
            Return Me.tableQ売上出庫伝票
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q仕入割戻明細当期() As Q仕入割戻明細当期DataTable
        Get
            Return Me.tableQ仕入割戻明細当期
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q仕入割戻明細累積() As Q仕入割戻明細累積DataTable
        Get
            Return Me.tableQ仕入割戻明細累積
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q売上値引明細当期() As Q売上値引明細当期DataTable
        Get
            Return Me.tableQ売上値引明細当期
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q売上値引明細累積() As Q売上値引明細累積DataTable
        Get
            Return Me.tableQ売上値引明細累積
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q取引先マスター() As Q取引先マスターDataTable
        Get
            Return Me.tableQ取引先マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q取引先コード既使用() As Q取引先コード既使用DataTable
        Get
            Return Me.tableQ取引先コード既使用
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T担当者マスター() As T担当者マスターDataTable
        Get
            Return Me.tableT担当者マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T分類マスター() As T分類マスターDataTable
        Get
            Return Me.tableT分類マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T入庫出庫伝票データ() As T入庫出庫伝票データDataTable
        Get
            Return Me.tableT入庫出庫伝票データ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T入庫出庫明細データ() As T入庫出庫明細データDataTable
        Get
            Return Me.tableT入庫出庫明細データ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q担当者マスターコンボ() As Q担当者マスターコンボDataTable
        Get
            Return Me.tableQ担当者マスターコンボ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T会社情報() As T会社情報DataTable
        Get
            Return Me.tableT会社情報
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T取引先マスター() As T取引先マスターDataTable
        Get
            Return Me.tableT取引先マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T締日() As T締日DataTable
        Get
            Return Me.tableT締日
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T入金日() As T入金日DataTable
        Get
            Return Me.tableT入金日
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q商品抽出() As Q商品抽出DataTable
        Get
            Return Me.tableQ商品抽出
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
End Class
