Option Compare Text

Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Q売上帳当期DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q売上帳当期Row)
        
        Private column受注日付 As Global.System.Data.DataColumn
        
        Private column売上日付 As Global.System.Data.DataColumn
        
        Private column伝票番号 As Global.System.Data.DataColumn
        
        Private column明細番号 As Global.System.Data.DataColumn
        
        Private column出庫商品コード As Global.System.Data.DataColumn
        
        Private column商品名 As Global.System.Data.DataColumn
        
        Private column出庫数量 As Global.System.Data.DataColumn
        
        Private column取引先コード As Global.System.Data.DataColumn
        
        Private column売上先名 As Global.System.Data.DataColumn
        
        Private column販売価格 As Global.System.Data.DataColumn
        
        Private column標準価格 As Global.System.Data.DataColumn
        
        Private column売上合計 As Global.System.Data.DataColumn
        
        Private column売上消費税率 As Global.System.Data.DataColumn
        
        Private column消費税額 As Global.System.Data.DataColumn
        
        Private column売上形態 As Global.System.Data.DataColumn
        
        Private column入金予定日 As Global.System.Data.DataColumn
        
        Private column自 As Global.System.Data.DataColumn
        
        Private column至 As Global.System.Data.DataColumn
        
        Private column締日 As Global.System.Data.DataColumn
        
        Private column入金日 As Global.System.Data.DataColumn
        
        Private column納品先コード As Global.System.Data.DataColumn
        
        Private column納品先名 As Global.System.Data.DataColumn
        
        Private column売上担当者コード As Global.System.Data.DataColumn
        
        Private column担当者名 As Global.System.Data.DataColumn
        
        Private column入金額 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q売上帳当期"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 受注日付Column() As Global.System.Data.DataColumn
            Get
                Return Me.column受注日付
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 売上日付Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売上日付
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 明細番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column明細番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 出庫商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column出庫商品コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 商品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 出庫数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出庫数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 取引先コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 売上先名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売上先名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 販売価格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column販売価格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 標準価格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column標準価格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 売上合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売上合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 売上消費税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売上消費税率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 消費税額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column消費税額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 売上形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売上形態
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入金予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入金予定日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 自Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 至Column() As Global.System.Data.DataColumn
            Get
                Return Me.column至
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 締日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column締日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入金日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入金日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 納品先コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column納品先コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 納品先名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品先名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 売上担当者コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column売上担当者コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q売上帳当期Row
            Get
                Return CType(Me.Rows(index),Q売上帳当期Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q売上帳当期RowChanging As Q売上帳当期RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q売上帳当期RowChanged As Q売上帳当期RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q売上帳当期RowDeleting As Q売上帳当期RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q売上帳当期RowDeleted As Q売上帳当期RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ売上帳当期Row(ByVal row As Q売上帳当期Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ売上帳当期Row( _
                    ByVal 受注日付 As Date,  _
                    ByVal 売上日付 As Date,  _
                    ByVal 伝票番号 As String,  _
                    ByVal 明細番号 As Integer,  _
                    ByVal 出庫商品コード As Integer,  _
                    ByVal 商品名 As String,  _
                    ByVal 出庫数量 As Integer,  _
                    ByVal 取引先コード As Integer,  _
                    ByVal 売上先名 As String,  _
                    ByVal 販売価格 As Integer,  _
                    ByVal 標準価格 As Integer,  _
                    ByVal 売上合計 As Integer,  _
                    ByVal 売上消費税率 As Integer,  _
                    ByVal 消費税額 As Integer,  _
                    ByVal 売上形態 As String,  _
                    ByVal 入金予定日 As Date,  _
                    ByVal 自 As Date,  _
                    ByVal 至 As Date,  _
                    ByVal 締日 As String,  _
                    ByVal 入金日 As String,  _
                    ByVal 納品先コード As Integer,  _
                    ByVal 納品先名 As String,  _
                    ByVal 売上担当者コード As Integer,  _
                    ByVal 担当者名 As String,  _
                    ByVal 入金額 As Integer) As Q売上帳当期Row
            Dim rowQ売上帳当期Row As Q売上帳当期Row = CType(Me.NewRow,Q売上帳当期Row)
            Dim columnValuesArray() As Object = New Object() {受注日付, 売上日付, 伝票番号, 明細番号, 出庫商品コード, 商品名, 出庫数量, 取引先コード, 売上先名, 販売価格, 標準価格, 売上合計, 売上消費税率, 消費税額, 売上形態, 入金予定日, 自, 至, 締日, 入金日, 納品先コード, 納品先名, 売上担当者コード, 担当者名, 入金額}
            rowQ売上帳当期Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ売上帳当期Row)
            Return rowQ売上帳当期Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q売上帳当期DataTable = CType(MyBase.Clone,Q売上帳当期DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q売上帳当期DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column受注日付 = MyBase.Columns("受注日付")
            Me.column売上日付 = MyBase.Columns("売上日付")
            Me.column伝票番号 = MyBase.Columns("伝票番号")
            Me.column明細番号 = MyBase.Columns("明細番号")
            Me.column出庫商品コード = MyBase.Columns("出庫商品コード")
            Me.column商品名 = MyBase.Columns("商品名")
            Me.column出庫数量 = MyBase.Columns("出庫数量")
            Me.column取引先コード = MyBase.Columns("取引先コード")
            Me.column売上先名 = MyBase.Columns("売上先名")
            Me.column販売価格 = MyBase.Columns("販売価格")
            Me.column標準価格 = MyBase.Columns("標準価格")
            Me.column売上合計 = MyBase.Columns("売上合計")
            Me.column売上消費税率 = MyBase.Columns("売上消費税率")
            Me.column消費税額 = MyBase.Columns("消費税額")
            Me.column売上形態 = MyBase.Columns("売上形態")
            Me.column入金予定日 = MyBase.Columns("入金予定日")
            Me.column自 = MyBase.Columns("自")
            Me.column至 = MyBase.Columns("至")
            Me.column締日 = MyBase.Columns("締日")
            Me.column入金日 = MyBase.Columns("入金日")
            Me.column納品先コード = MyBase.Columns("納品先コード")
            Me.column納品先名 = MyBase.Columns("納品先名")
            Me.column売上担当者コード = MyBase.Columns("売上担当者コード")
            Me.column担当者名 = MyBase.Columns("担当者名")
            Me.column入金額 = MyBase.Columns("入金額")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column受注日付 = New Global.System.Data.DataColumn("受注日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column受注日付)
            Me.column売上日付 = New Global.System.Data.DataColumn("売上日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上日付)
            Me.column伝票番号 = New Global.System.Data.DataColumn("伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号)
            Me.column明細番号 = New Global.System.Data.DataColumn("明細番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column明細番号)
            Me.column出庫商品コード = New Global.System.Data.DataColumn("出庫商品コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出庫商品コード)
            Me.column商品名 = New Global.System.Data.DataColumn("商品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名)
            Me.column出庫数量 = New Global.System.Data.DataColumn("出庫数量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出庫数量)
            Me.column取引先コード = New Global.System.Data.DataColumn("取引先コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先コード)
            Me.column売上先名 = New Global.System.Data.DataColumn("売上先名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上先名)
            Me.column販売価格 = New Global.System.Data.DataColumn("販売価格", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売価格)
            Me.column標準価格 = New Global.System.Data.DataColumn("標準価格", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準価格)
            Me.column売上合計 = New Global.System.Data.DataColumn("売上合計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上合計)
            Me.column売上消費税率 = New Global.System.Data.DataColumn("売上消費税率", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上消費税率)
            Me.column消費税額 = New Global.System.Data.DataColumn("消費税額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column消費税額)
            Me.column売上形態 = New Global.System.Data.DataColumn("売上形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上形態)
            Me.column入金予定日 = New Global.System.Data.DataColumn("入金予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入金予定日)
            Me.column自 = New Global.System.Data.DataColumn("自", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自)
            Me.column至 = New Global.System.Data.DataColumn("至", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column至)
            Me.column締日 = New Global.System.Data.DataColumn("締日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column締日)
            Me.column入金日 = New Global.System.Data.DataColumn("入金日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入金日)
            Me.column納品先コード = New Global.System.Data.DataColumn("納品先コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品先コード)
            Me.column納品先名 = New Global.System.Data.DataColumn("納品先名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品先名)
            Me.column売上担当者コード = New Global.System.Data.DataColumn("売上担当者コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上担当者コード)
            Me.column担当者名 = New Global.System.Data.DataColumn("担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者名)
            Me.column入金額 = New Global.System.Data.DataColumn("入金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入金額)
            Me.column伝票番号.AllowDBNull = false
            Me.column伝票番号.MaxLength = 20
            Me.column明細番号.AllowDBNull = false
            Me.column商品名.AllowDBNull = false
            Me.column商品名.MaxLength = 255
            Me.column売上先名.AllowDBNull = false
            Me.column売上先名.MaxLength = 255
            Me.column標準価格.AllowDBNull = false
            Me.column売上合計.ReadOnly = true
            Me.column消費税額.ReadOnly = true
            Me.column売上形態.MaxLength = 10
            Me.column締日.MaxLength = 20
            Me.column入金日.MaxLength = 20
            Me.column納品先名.AllowDBNull = false
            Me.column納品先名.MaxLength = 255
            Me.column担当者名.MaxLength = 20
            Me.column入金額.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ売上帳当期Row() As Q売上帳当期Row
            Return CType(Me.NewRow,Q売上帳当期Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q売上帳当期Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q売上帳当期Row)
        End Function
        
    End Class
    
End Class
