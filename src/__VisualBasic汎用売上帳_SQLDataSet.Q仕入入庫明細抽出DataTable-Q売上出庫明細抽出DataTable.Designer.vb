Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q仕入入庫明細抽出DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q仕入入庫明細抽出Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 期末残高Column() As Global.System.Data.DataColumn
            Get
                Return Me.column期末残高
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q仕入入庫明細抽出Row
            Get
                Return CType(Me.Rows(index),Q仕入入庫明細抽出Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q仕入入庫明細抽出RowChanging As Q仕入入庫明細抽出RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q仕入入庫明細抽出RowChanged As Q仕入入庫明細抽出RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q仕入入庫明細抽出RowDeleting As Q仕入入庫明細抽出RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q仕入入庫明細抽出RowDeleted As Q仕入入庫明細抽出RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ仕入入庫明細抽出Row(ByVal row As Q仕入入庫明細抽出Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ仕入入庫明細抽出Row(ByVal 伝票番号 As String, ByVal 明細番号 As Integer, ByVal 仕入日付 As Date, ByVal 入庫商品コード As String, ByVal 入庫数量 As Integer, ByVal 入庫チェック As Boolean, ByVal 仕入価格 As Integer, ByVal 商品名 As String, ByVal 分類コード As Integer, ByVal 分類名 As String, ByVal 仕入合計 As Integer, ByVal 期末残高 As Integer) As Q仕入入庫明細抽出Row
            Dim rowQ仕入入庫明細抽出Row As Q仕入入庫明細抽出Row = CType(Me.NewRow,Q仕入入庫明細抽出Row)
            Dim columnValuesArray() As Object = New Object() {伝票番号, 明細番号, 仕入日付, 入庫商品コード, 入庫数量, 入庫チェック, 仕入価格, 商品名, 分類コード, 分類名, 仕入合計, 期末残高}
            rowQ仕入入庫明細抽出Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ仕入入庫明細抽出Row)
            Return rowQ仕入入庫明細抽出Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy明細番号(ByVal 明細番号 As Integer) As Q仕入入庫明細抽出Row
            Return CType(Me.Rows.Find(New Object() {明細番号}),Q仕入入庫明細抽出Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q仕入入庫明細抽出DataTable = CType(MyBase.Clone,Q仕入入庫明細抽出DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q仕入入庫明細抽出DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column伝票番号 = MyBase.Columns("伝票番号")
            Me.column明細番号 = MyBase.Columns("明細番号")
            Me.column仕入日付 = MyBase.Columns("仕入日付")
            Me.column入庫商品コード = MyBase.Columns("入庫商品コード")
            Me.column入庫数量 = MyBase.Columns("入庫数量")
            Me.column入庫チェック = MyBase.Columns("入庫チェック")
            Me.column仕入価格 = MyBase.Columns("仕入価格")
            Me.column商品名 = MyBase.Columns("商品名")
            Me.column分類コード = MyBase.Columns("分類コード")
            Me.column分類名 = MyBase.Columns("分類名")
            Me.column仕入合計 = MyBase.Columns("仕入合計")
            Me.column期末残高 = MyBase.Columns("期末残高")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column伝票番号 = New Global.System.Data.DataColumn("伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号)
            Me.column明細番号 = New Global.System.Data.DataColumn("明細番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column明細番号)
            Me.column仕入日付 = New Global.System.Data.DataColumn("仕入日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入日付)
            Me.column入庫商品コード = New Global.System.Data.DataColumn("入庫商品コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入庫商品コード)
            Me.column入庫数量 = New Global.System.Data.DataColumn("入庫数量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入庫数量)
            Me.column入庫チェック = New Global.System.Data.DataColumn("入庫チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入庫チェック)
            Me.column仕入価格 = New Global.System.Data.DataColumn("仕入価格", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入価格)
            Me.column商品名 = New Global.System.Data.DataColumn("商品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名)
            Me.column分類コード = New Global.System.Data.DataColumn("分類コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類コード)
            Me.column分類名 = New Global.System.Data.DataColumn("分類名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類名)
            Me.column仕入合計 = New Global.System.Data.DataColumn("仕入合計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入合計)
            Me.column期末残高 = New Global.System.Data.DataColumn("期末残高", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column期末残高)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column明細番号}, true))
            Me.column伝票番号.MaxLength = 20
            Me.column明細番号.AllowDBNull = false
            Me.column明細番号.Unique = true
            Me.column入庫商品コード.MaxLength = 50
            Me.column入庫チェック.AllowDBNull = false
            Me.column商品名.AllowDBNull = false
            Me.column商品名.MaxLength = 50
            Me.column分類コード.AllowDBNull = false
            Me.column分類名.MaxLength = 30
            Me.column仕入合計.ReadOnly = true
            Me.column期末残高.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ仕入入庫明細抽出Row() As Q仕入入庫明細抽出Row
            Return CType(Me.NewRow,Q仕入入庫明細抽出Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q仕入入庫明細抽出Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q仕入入庫明細抽出Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q仕入入庫明細抽出RowChangedEvent) Is Nothing) Then
                RaiseEvent Q仕入入庫明細抽出RowChanged(Me, New Q仕入入庫明細抽出RowChangeEvent(CType(e.Row,Q仕入入庫明細抽出Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q仕入入庫明細抽出RowChangingEvent) Is Nothing) Then
                RaiseEvent Q仕入入庫明細抽出RowChanging(Me, New Q仕入入庫明細抽出RowChangeEvent(CType(e.Row,Q仕入入庫明細抽出Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q仕入入庫明細抽出RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q仕入入庫明細抽出RowDeleted(Me, New Q仕入入庫明細抽出RowChangeEvent(CType(e.Row,Q仕入入庫明細抽出Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q仕入入庫明細抽出RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q仕入入庫明細抽出RowDeleting(Me, New Q仕入入庫明細抽出RowChangeEvent(CType(e.Row,Q仕入入庫明細抽出Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ仕入入庫明細抽出Row(ByVal row As Q仕入入庫明細抽出Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As __VisualBasic汎用売上帳_SQLDataSet = New __VisualBasic汎用売上帳_SQLDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Q仕入入庫明細抽出DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Q売上出庫明細抽出DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q売上出庫明細抽出Row)
        
        Private column伝票番号 As Global.System.Data.DataColumn
        
        Private column明細番号 As Global.System.Data.DataColumn
        
        Private column売上日付 As Global.System.Data.DataColumn
        
        Private column出庫商品コード As Global.System.Data.DataColumn
        
        Private column出庫数量 As Global.System.Data.DataColumn
        
        Private column出庫チェック As Global.System.Data.DataColumn
        
        Private column標準価格 As Global.System.Data.DataColumn
        
        Private column販売価格 As Global.System.Data.DataColumn
        
        Private column売上掛け率 As Global.System.Data.DataColumn
        
        Private column商品名 As Global.System.Data.DataColumn
        
        Private column分類コード As Global.System.Data.DataColumn
        
        Private column分類名 As Global.System.Data.DataColumn
        
        Private column売上合計 As Global.System.Data.DataColumn
        
        Private column期末残高 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q売上出庫明細抽出"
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
        Public ReadOnly Property 明細番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column明細番号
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
        Public ReadOnly Property 出庫商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column出庫商品コード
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
        
    End Class
    
End Class
