Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T入庫出庫伝票データDataTable
        Inherits Global.System.Data.TypedTableBase(Of T入庫出庫伝票データRow)

        Private column伝票番号 As Global.System.Data.DataColumn

        Private column発注日付 As Global.System.Data.DataColumn

        Private column仕入日付 As Global.System.Data.DataColumn

        Private column仕入先コード As Global.System.Data.DataColumn

        Private column仕入担当者コード As Global.System.Data.DataColumn

        Private column仕入消費税率 As Global.System.Data.DataColumn

        Private column仕入形態 As Global.System.Data.DataColumn

        Private column仕入調整額 As Global.System.Data.DataColumn

        Private column受注日付 As Global.System.Data.DataColumn

        Private column売上日付 As Global.System.Data.DataColumn

        Private column取引先コード As Global.System.Data.DataColumn

        Private column納品先コード As Global.System.Data.DataColumn

        Private column売上担当者コード As Global.System.Data.DataColumn

        Private column売上消費税率 As Global.System.Data.DataColumn

        Private column売上形態 As Global.System.Data.DataColumn

        Private column備考 As Global.System.Data.DataColumn

        Private column値引額 As Global.System.Data.DataColumn

        Private column支払予定日 As Global.System.Data.DataColumn

        Private column入金予定日 As Global.System.Data.DataColumn

        Private column入力日 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T入庫出庫伝票データ"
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
        Public ReadOnly Property 伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 発注日付Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注日付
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
        Public ReadOnly Property 仕入担当者コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入担当者コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 仕入消費税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入消費税率
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 仕入形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入形態
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 仕入調整額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入調整額
            End Get
        End Property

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
        Public ReadOnly Property 取引先コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先コード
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
        Public ReadOnly Property 売上担当者コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column売上担当者コード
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
        Public ReadOnly Property 売上形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売上形態
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 値引額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column値引額
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 支払予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払予定日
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
        Public ReadOnly Property 入力日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入力日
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T入庫出庫伝票データRow
            Get
                Return CType(Me.Rows(index),T入庫出庫伝票データRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T入庫出庫伝票データRowChanging As T入庫出庫伝票データRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T入庫出庫伝票データRowChanged As T入庫出庫伝票データRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T入庫出庫伝票データRowDeleting As T入庫出庫伝票データRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T入庫出庫伝票データRowDeleted As T入庫出庫伝票データRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT入庫出庫伝票データRow(ByVal row As T入庫出庫伝票データRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT入庫出庫伝票データRow( _
                    ByVal 伝票番号 As String,  _
                    ByVal 発注日付 As Date,  _
                    ByVal 仕入日付 As Date,  _
                    ByVal 仕入先コード As Integer,  _
                    ByVal 仕入担当者コード As Integer,  _
                    ByVal 仕入消費税率 As Integer,  _
                    ByVal 仕入形態 As String,  _
                    ByVal 仕入調整額 As Integer,  _
                    ByVal 受注日付 As Date,  _
                    ByVal 売上日付 As Date,  _
                    ByVal 取引先コード As Integer,  _
                    ByVal 納品先コード As Integer,  _
                    ByVal 売上担当者コード As Integer,  _
                    ByVal 売上消費税率 As Integer,  _
                    ByVal 売上形態 As String,  _
                    ByVal 備考 As String,  _
                    ByVal 値引額 As Integer,  _
                    ByVal 支払予定日 As Date,  _
                    ByVal 入金予定日 As Date,  _
                    ByVal 入力日 As Date) As T入庫出庫伝票データRow
            Dim row As T入庫出庫伝票データRow = CType(Me.NewRow,T入庫出庫伝票データRow)
            Dim columnValuesArray() As Object = New Object() {伝票番号, 発注日付, 仕入日付, 仕入先コード, 仕入担当者コード, 仕入消費税率, 仕入形態, 仕入調整額, 受注日付, 売上日付, 取引先コード, 納品先コード, 売上担当者コード, 売上消費税率, 売上形態, 備考, 値引額, 支払予定日, 入金予定日, 入力日}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy伝票番号(ByVal 伝票番号 As String) As T入庫出庫伝票データRow
            Return CType(Me.Rows.Find(New Object() {伝票番号}),T入庫出庫伝票データRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T入庫出庫伝票データDataTable = CType(MyBase.Clone,T入庫出庫伝票データDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T入庫出庫伝票データDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column伝票番号 = MyBase.Columns("伝票番号")
            Me.column発注日付 = MyBase.Columns("発注日付")
            Me.column仕入日付 = MyBase.Columns("仕入日付")
            Me.column仕入先コード = MyBase.Columns("仕入先コード")
            Me.column仕入担当者コード = MyBase.Columns("仕入担当者コード")
            Me.column仕入消費税率 = MyBase.Columns("仕入消費税率")
            Me.column仕入形態 = MyBase.Columns("仕入形態")
            Me.column仕入調整額 = MyBase.Columns("仕入調整額")
            Me.column受注日付 = MyBase.Columns("受注日付")
            Me.column売上日付 = MyBase.Columns("売上日付")
            Me.column取引先コード = MyBase.Columns("取引先コード")
            Me.column納品先コード = MyBase.Columns("納品先コード")
            Me.column売上担当者コード = MyBase.Columns("売上担当者コード")
            Me.column売上消費税率 = MyBase.Columns("売上消費税率")
            Me.column売上形態 = MyBase.Columns("売上形態")
            Me.column備考 = MyBase.Columns("備考")
            Me.column値引額 = MyBase.Columns("値引額")
            Me.column支払予定日 = MyBase.Columns("支払予定日")
            Me.column入金予定日 = MyBase.Columns("入金予定日")
            Me.column入力日 = MyBase.Columns("入力日")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column伝票番号 = New Global.System.Data.DataColumn("伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号)
            Me.column発注日付 = New Global.System.Data.DataColumn("発注日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注日付)
            Me.column仕入日付 = New Global.System.Data.DataColumn("仕入日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入日付)
            Me.column仕入先コード = New Global.System.Data.DataColumn("仕入先コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入先コード)
            Me.column仕入担当者コード = New Global.System.Data.DataColumn("仕入担当者コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入担当者コード)
            Me.column仕入消費税率 = New Global.System.Data.DataColumn("仕入消費税率", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入消費税率)
            Me.column仕入形態 = New Global.System.Data.DataColumn("仕入形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入形態)
            Me.column仕入調整額 = New Global.System.Data.DataColumn("仕入調整額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入調整額)
            Me.column受注日付 = New Global.System.Data.DataColumn("受注日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column受注日付)
            Me.column売上日付 = New Global.System.Data.DataColumn("売上日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上日付)
            Me.column取引先コード = New Global.System.Data.DataColumn("取引先コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先コード)
            Me.column納品先コード = New Global.System.Data.DataColumn("納品先コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品先コード)
            Me.column売上担当者コード = New Global.System.Data.DataColumn("売上担当者コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上担当者コード)
            Me.column売上消費税率 = New Global.System.Data.DataColumn("売上消費税率", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上消費税率)
            Me.column売上形態 = New Global.System.Data.DataColumn("売上形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上形態)
            Me.column備考 = New Global.System.Data.DataColumn("備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考)
            Me.column値引額 = New Global.System.Data.DataColumn("値引額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column値引額)
            Me.column支払予定日 = New Global.System.Data.DataColumn("支払予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払予定日)
            Me.column入金予定日 = New Global.System.Data.DataColumn("入金予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入金予定日)
            Me.column入力日 = New Global.System.Data.DataColumn("入力日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力日)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column伝票番号}, true))
            Me.column伝票番号.AllowDBNull = false
            Me.column伝票番号.Unique = true
            Me.column伝票番号.MaxLength = 20
            Me.column仕入形態.MaxLength = 10
            Me.column売上形態.MaxLength = 10
            Me.column備考.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT入庫出庫伝票データRow() As T入庫出庫伝票データRow
            Return CType(Me.NewRow,T入庫出庫伝票データRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T入庫出庫伝票データRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T入庫出庫伝票データRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T入庫出庫伝票データRowChangedEvent) Is Nothing) Then
                RaiseEvent T入庫出庫伝票データRowChanged(Me, New T入庫出庫伝票データRowChangeEvent(CType(e.Row,T入庫出庫伝票データRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T入庫出庫伝票データRowChangingEvent) Is Nothing) Then
                RaiseEvent T入庫出庫伝票データRowChanging(Me, New T入庫出庫伝票データRowChangeEvent(CType(e.Row,T入庫出庫伝票データRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T入庫出庫伝票データRowDeletedEvent) Is Nothing) Then
                RaiseEvent T入庫出庫伝票データRowDeleted(Me, New T入庫出庫伝票データRowChangeEvent(CType(e.Row,T入庫出庫伝票データRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T入庫出庫伝票データRowDeletingEvent) Is Nothing) Then
                RaiseEvent T入庫出庫伝票データRowDeleting(Me, New T入庫出庫伝票データRowChangeEvent(CType(e.Row,T入庫出庫伝票データRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT入庫出庫伝票データRow(ByVal row As T入庫出庫伝票データRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
