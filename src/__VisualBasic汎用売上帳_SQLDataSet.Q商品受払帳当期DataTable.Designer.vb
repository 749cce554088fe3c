Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Q商品受払帳当期DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q商品受払帳当期Row)
        
        Private column日付 As Global.System.Data.DataColumn
        
        Private column伝票番号 As Global.System.Data.DataColumn
        
        Private column商品コード As Global.System.Data.DataColumn
        
        Private column商品名 As Global.System.Data.DataColumn
        
        Private column仕入日付 As Global.System.Data.DataColumn
        
        Private column仕入先コード As Global.System.Data.DataColumn
        
        Private column入庫元 As Global.System.Data.DataColumn
        
        Private column仕入商品コード As Global.System.Data.DataColumn
        
        Private column仕入商品名 As Global.System.Data.DataColumn
        
        Private column入庫数量 As Global.System.Data.DataColumn
        
        Private column入庫チェック As Global.System.Data.DataColumn
        
        Private column仕入価格 As Global.System.Data.DataColumn
        
        Private column売上日付 As Global.System.Data.DataColumn
        
        Private column売上先コード As Global.System.Data.DataColumn
        
        Private column出庫先 As Global.System.Data.DataColumn
        
        Private column売上商品コード As Global.System.Data.DataColumn
        
        Private column売上商品名 As Global.System.Data.DataColumn
        
        Private column販売価格 As Global.System.Data.DataColumn
        
        Private column出庫数量 As Global.System.Data.DataColumn
        
        Private column出庫チェック As Global.System.Data.DataColumn
        
        Private column明細番号 As Global.System.Data.DataColumn
        
        Private column自 As Global.System.Data.DataColumn
        
        Private column至 As Global.System.Data.DataColumn
        
        Private column取引先コード As Global.System.Data.DataColumn
        
        Private column取引先名 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q商品受払帳当期"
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
        Public ReadOnly Property 日付Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日付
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
        Public ReadOnly Property 商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード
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
        Public ReadOnly Property 仕入日付Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入日付
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 仕入先コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入先コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入庫元Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入庫元
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 仕入商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入商品コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 仕入商品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入商品名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入庫数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入庫数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入庫チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column入庫チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 仕入価格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入価格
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
        Public ReadOnly Property 売上先コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column売上先コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 出庫先Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出庫先
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 売上商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column売上商品コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 売上商品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売上商品名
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
        Public ReadOnly Property 出庫数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出庫数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 出庫チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column出庫チェック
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
        Public ReadOnly Property 取引先コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 取引先名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先名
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q商品受払帳当期Row
            Get
                Return CType(Me.Rows(index),Q商品受払帳当期Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q商品受払帳当期RowChanging As Q商品受払帳当期RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q商品受払帳当期RowChanged As Q商品受払帳当期RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q商品受払帳当期RowDeleting As Q商品受払帳当期RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q商品受払帳当期RowDeleted As Q商品受払帳当期RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ商品受払帳当期Row(ByVal row As Q商品受払帳当期Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ商品受払帳当期Row(ByVal 日付 As Date, ByVal 伝票番号 As String, ByVal 商品コード As Integer, ByVal 商品名 As String, ByVal 仕入日付 As Date, ByVal 仕入先コード As Integer, ByVal 入庫元 As String, ByVal 仕入商品コード As Integer, ByVal 仕入商品名 As String, ByVal 入庫数量 As Integer, ByVal 入庫チェック As Boolean, ByVal 仕入価格 As Integer, ByVal 売上日付 As Date, ByVal 売上先コード As Integer, ByVal 出庫先 As String, ByVal 売上商品コード As Integer, ByVal 売上商品名 As String, ByVal 販売価格 As Integer, ByVal 出庫数量 As Integer, ByVal 出庫チェック As Boolean, ByVal 明細番号 As Integer, ByVal 自 As Date, ByVal 至 As Date, ByVal 取引先コード As Integer, ByVal 取引先名 As String) As Q商品受払帳当期Row
            Dim rowQ商品受払帳当期Row As Q商品受払帳当期Row = CType(Me.NewRow,Q商品受払帳当期Row)
            Dim columnValuesArray() As Object = New Object() {日付, 伝票番号, 商品コード, 商品名, 仕入日付, 仕入先コード, 入庫元, 仕入商品コード, 仕入商品名, 入庫数量, 入庫チェック, 仕入価格, 売上日付, 売上先コード, 出庫先, 売上商品コード, 売上商品名, 販売価格, 出庫数量, 出庫チェック, 明細番号, 自, 至, 取引先コード, 取引先名}
            rowQ商品受払帳当期Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ商品受払帳当期Row)
            Return rowQ商品受払帳当期Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q商品受払帳当期DataTable = CType(MyBase.Clone,Q商品受払帳当期DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q商品受払帳当期DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column日付 = MyBase.Columns("日付")
            Me.column伝票番号 = MyBase.Columns("伝票番号")
            Me.column商品コード = MyBase.Columns("商品コード")
            Me.column商品名 = MyBase.Columns("商品名")
            Me.column仕入日付 = MyBase.Columns("仕入日付")
            Me.column仕入先コード = MyBase.Columns("仕入先コード")
            Me.column入庫元 = MyBase.Columns("入庫元")
            Me.column仕入商品コード = MyBase.Columns("仕入商品コード")
            Me.column仕入商品名 = MyBase.Columns("仕入商品名")
            Me.column入庫数量 = MyBase.Columns("入庫数量")
            Me.column入庫チェック = MyBase.Columns("入庫チェック")
            Me.column仕入価格 = MyBase.Columns("仕入価格")
            Me.column売上日付 = MyBase.Columns("売上日付")
            Me.column売上先コード = MyBase.Columns("売上先コード")
            Me.column出庫先 = MyBase.Columns("出庫先")
            Me.column売上商品コード = MyBase.Columns("売上商品コード")
            Me.column売上商品名 = MyBase.Columns("売上商品名")
            Me.column販売価格 = MyBase.Columns("販売価格")
            Me.column出庫数量 = MyBase.Columns("出庫数量")
            Me.column出庫チェック = MyBase.Columns("出庫チェック")
            Me.column明細番号 = MyBase.Columns("明細番号")
            Me.column自 = MyBase.Columns("自")
            Me.column至 = MyBase.Columns("至")
            Me.column取引先コード = MyBase.Columns("取引先コード")
            Me.column取引先名 = MyBase.Columns("取引先名")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column日付 = New Global.System.Data.DataColumn("日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日付)
            Me.column伝票番号 = New Global.System.Data.DataColumn("伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号)
            Me.column商品コード = New Global.System.Data.DataColumn("商品コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード)
            Me.column商品名 = New Global.System.Data.DataColumn("商品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名)
            Me.column仕入日付 = New Global.System.Data.DataColumn("仕入日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入日付)
            Me.column仕入先コード = New Global.System.Data.DataColumn("仕入先コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入先コード)
            Me.column入庫元 = New Global.System.Data.DataColumn("入庫元", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入庫元)
            Me.column仕入商品コード = New Global.System.Data.DataColumn("仕入商品コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入商品コード)
            Me.column仕入商品名 = New Global.System.Data.DataColumn("仕入商品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入商品名)
            Me.column入庫数量 = New Global.System.Data.DataColumn("入庫数量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入庫数量)
            Me.column入庫チェック = New Global.System.Data.DataColumn("入庫チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入庫チェック)
            Me.column仕入価格 = New Global.System.Data.DataColumn("仕入価格", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入価格)
            Me.column売上日付 = New Global.System.Data.DataColumn("売上日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上日付)
            Me.column売上先コード = New Global.System.Data.DataColumn("売上先コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上先コード)
            Me.column出庫先 = New Global.System.Data.DataColumn("出庫先", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出庫先)
            Me.column売上商品コード = New Global.System.Data.DataColumn("売上商品コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上商品コード)
            Me.column売上商品名 = New Global.System.Data.DataColumn("売上商品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上商品名)
            Me.column販売価格 = New Global.System.Data.DataColumn("販売価格", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売価格)
            Me.column出庫数量 = New Global.System.Data.DataColumn("出庫数量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出庫数量)
            Me.column出庫チェック = New Global.System.Data.DataColumn("出庫チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出庫チェック)
            Me.column明細番号 = New Global.System.Data.DataColumn("明細番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column明細番号)
            Me.column自 = New Global.System.Data.DataColumn("自", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自)
            Me.column至 = New Global.System.Data.DataColumn("至", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column至)
            Me.column取引先コード = New Global.System.Data.DataColumn("取引先コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先コード)
            Me.column取引先名 = New Global.System.Data.DataColumn("取引先名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先名)
            Me.column日付.ReadOnly = true
            Me.column伝票番号.AllowDBNull = false
            Me.column伝票番号.MaxLength = 20
            Me.column商品コード.ReadOnly = true
            Me.column商品名.ReadOnly = true
            Me.column商品名.MaxLength = 50
            Me.column入庫元.MaxLength = 40
            Me.column仕入商品名.MaxLength = 50
            Me.column入庫数量.ReadOnly = true
            Me.column入庫チェック.AllowDBNull = false
            Me.column仕入価格.ReadOnly = true
            Me.column出庫先.MaxLength = 40
            Me.column売上商品名.MaxLength = 50
            Me.column販売価格.ReadOnly = true
            Me.column出庫数量.ReadOnly = true
            Me.column出庫チェック.AllowDBNull = false
            Me.column明細番号.AllowDBNull = false
            Me.column取引先コード.ReadOnly = true
            Me.column取引先名.ReadOnly = true
            Me.column取引先名.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ商品受払帳当期Row() As Q商品受払帳当期Row
            Return CType(Me.NewRow,Q商品受払帳当期Row)
        End Function
        
    End Class
    
End Class
