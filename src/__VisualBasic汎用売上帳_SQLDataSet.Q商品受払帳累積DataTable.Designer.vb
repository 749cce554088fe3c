Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q商品受払帳累積DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q商品受払帳累積Row)
        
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
        Public ReadOnly Property 出庫数量NULLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column出庫数量NULL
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
        Public ReadOnly Property 販売価格NULLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column販売価格NULL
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
        Public ReadOnly Property 明細番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column明細番号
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q商品受払帳累積Row
            Get
                Return CType(Me.Rows(index),Q商品受払帳累積Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q商品受払帳累積RowChanging As Q商品受払帳累積RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q商品受払帳累積RowChanged As Q商品受払帳累積RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q商品受払帳累積RowDeleting As Q商品受払帳累積RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q商品受払帳累積RowDeleted As Q商品受払帳累積RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ商品受払帳累積Row(ByVal row As Q商品受払帳累積Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ商品受払帳累積Row( _
                    ByVal 日付 As Date,  _
                    ByVal 伝票番号 As String,  _
                    ByVal 商品コード As Integer,  _
                    ByVal 商品名 As String,  _
                    ByVal 仕入日付 As Date,  _
                    ByVal 仕入先コード As Integer,  _
                    ByVal 入庫元 As String,  _
                    ByVal 仕入商品コード As Integer,  _
                    ByVal 仕入商品名 As String,  _
                    ByVal 入庫数量NULL As Integer,  _
                    ByVal 入庫数量 As Integer,  _
                    ByVal 入庫チェック As Boolean,  _
                    ByVal 仕入価格NULL As Integer,  _
                    ByVal 仕入価格 As Integer,  _
                    ByVal 売上日付 As Date,  _
                    ByVal 売上先コード As Integer,  _
                    ByVal 出庫先 As String,  _
                    ByVal 売上商品コード As Integer,  _
                    ByVal 売上商品名 As String,  _
                    ByVal 出庫数量NULL As Integer,  _
                    ByVal 出庫数量 As Integer,  _
                    ByVal 出庫チェック As Boolean,  _
                    ByVal 販売価格NULL As Integer,  _
                    ByVal 販売価格 As Integer,  _
                    ByVal 明細番号 As Integer,  _
                    ByVal 取引先コード As Integer,  _
                    ByVal 取引先名 As String) As Q商品受払帳累積Row
            Dim rowQ商品受払帳累積Row As Q商品受払帳累積Row = CType(Me.NewRow,Q商品受払帳累積Row)
            Dim columnValuesArray() As Object = New Object() {日付, 伝票番号, 商品コード, 商品名, 仕入日付, 仕入先コード, 入庫元, 仕入商品コード, 仕入商品名, 入庫数量NULL, 入庫数量, 入庫チェック, 仕入価格NULL, 仕入価格, 売上日付, 売上先コード, 出庫先, 売上商品コード, 売上商品名, 出庫数量NULL, 出庫数量, 出庫チェック, 販売価格NULL, 販売価格, 明細番号, 取引先コード, 取引先名}
            rowQ商品受払帳累積Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ商品受払帳累積Row)
            Return rowQ商品受払帳累積Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q商品受払帳累積DataTable = CType(MyBase.Clone,Q商品受払帳累積DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q商品受払帳累積DataTable()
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
            Me.column入庫数量NULL = MyBase.Columns("入庫数量NULL")
            Me.column入庫数量 = MyBase.Columns("入庫数量")
            Me.column入庫チェック = MyBase.Columns("入庫チェック")
            Me.column仕入価格NULL = MyBase.Columns("仕入価格NULL")
            Me.column仕入価格 = MyBase.Columns("仕入価格")
            Me.column売上日付 = MyBase.Columns("売上日付")
            Me.column売上先コード = MyBase.Columns("売上先コード")
            Me.column出庫先 = MyBase.Columns("出庫先")
            Me.column売上商品コード = MyBase.Columns("売上商品コード")
            Me.column売上商品名 = MyBase.Columns("売上商品名")
            Me.column出庫数量NULL = MyBase.Columns("出庫数量NULL")
            Me.column出庫数量 = MyBase.Columns("出庫数量")
            Me.column出庫チェック = MyBase.Columns("出庫チェック")
            Me.column販売価格NULL = MyBase.Columns("販売価格NULL")
            Me.column販売価格 = MyBase.Columns("販売価格")
            Me.column明細番号 = MyBase.Columns("明細番号")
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
            Me.column入庫数量NULL = New Global.System.Data.DataColumn("入庫数量NULL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入庫数量NULL)
            Me.column入庫数量 = New Global.System.Data.DataColumn("入庫数量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入庫数量)
            Me.column入庫チェック = New Global.System.Data.DataColumn("入庫チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入庫チェック)
            Me.column仕入価格NULL = New Global.System.Data.DataColumn("仕入価格NULL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入価格NULL)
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
            Me.column出庫数量NULL = New Global.System.Data.DataColumn("出庫数量NULL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出庫数量NULL)
            Me.column出庫数量 = New Global.System.Data.DataColumn("出庫数量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出庫数量)
            Me.column出庫チェック = New Global.System.Data.DataColumn("出庫チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出庫チェック)
            Me.column販売価格NULL = New Global.System.Data.DataColumn("販売価格NULL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売価格NULL)
            Me.column販売価格 = New Global.System.Data.DataColumn("販売価格", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売価格)
            Me.column明細番号 = New Global.System.Data.DataColumn("明細番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column明細番号)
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
            Me.column入庫数量NULL.ReadOnly = true
            Me.column入庫数量.ReadOnly = true
            Me.column入庫チェック.AllowDBNull = false
            Me.column仕入価格.ReadOnly = true
            Me.column出庫先.MaxLength = 40
            Me.column売上商品名.MaxLength = 50
            Me.column出庫数量NULL.ReadOnly = true
            Me.column出庫数量.ReadOnly = true
            Me.column出庫チェック.AllowDBNull = false
            Me.column販売価格.ReadOnly = true
            Me.column明細番号.AllowDBNull = false
            Me.column取引先コード.ReadOnly = true
            Me.column取引先名.ReadOnly = true
            Me.column取引先名.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ商品受払帳累積Row() As Q商品受払帳累積Row
            Return CType(Me.NewRow,Q商品受払帳累積Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q商品受払帳累積Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q商品受払帳累積Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q商品受払帳累積RowChanged(Me, New Q商品受払帳累積RowChangeEvent(CType(e.Row,Q商品受払帳累積Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q商品受払帳累積RowChanging(Me, New Q商品受払帳累積RowChangeEvent(CType(e.Row,Q商品受払帳累積Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q商品受払帳累積RowDeleted(Me, New Q商品受払帳累積RowChangeEvent(CType(e.Row,Q商品受払帳累積Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q商品受払帳累積RowDeleting(Me, New Q商品受払帳累積RowChangeEvent(CType(e.Row,Q商品受払帳累積Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ商品受払帳累積Row(ByVal row As Q商品受払帳累積Row)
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
            attribute2.FixedValue = "Q商品受払帳累積DataTable"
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
    
End Class
