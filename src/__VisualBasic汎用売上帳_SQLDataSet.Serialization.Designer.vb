Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
