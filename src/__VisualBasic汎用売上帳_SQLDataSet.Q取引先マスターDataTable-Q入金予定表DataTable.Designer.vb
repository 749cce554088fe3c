Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q取引先マスターDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q取引先マスターRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q取引先マスターRowDeleting As Q取引先マスターRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q取引先マスターRowDeleted As Q取引先マスターRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ取引先マスターRow(ByVal row As Q取引先マスターRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ取引先マスターRow( _
                    ByVal 取引先コード As Integer,  _
                    ByVal 取引先名 As String,  _
                    ByVal フリガナ As String,  _
                    ByVal 郵便番号 As String,  _
                    ByVal 住所１ As String,  _
                    ByVal 住所２ As String,  _
                    ByVal 電話番号 As String,  _
                    ByVal ファックス As String,  _
                    ByVal Ｅメール As String,  _
                    ByVal ＵＲＬ As String,  _
                    ByVal 担当部署 As String,  _
                    ByVal 担当者 As String,  _
                    ByVal 担当者電話番号 As String,  _
                    ByVal 摘要 As String,  _
                    ByVal 銀行コード As String,  _
                    ByVal 支店コード As String,  _
                    ByVal 銀行支店コード代入用 As String,  _
                    ByVal 支店名代入用 As String,  _
                    ByVal 預金種別 As String,  _
                    ByVal 口座番号 As String,  _
                    ByVal 口座名義 As String,  _
                    ByVal 入力日 As Date,  _
                    ByVal 銀行名 As String,  _
                    ByVal 銀行名カナ As String,  _
                    ByVal 支店名 As String,  _
                    ByVal 支店名カナ As String,  _
                    ByVal 敬称 As String,  _
                    ByVal 担当者コード As Integer,  _
                    ByVal 締日 As String,  _
                    ByVal 入金日 As String,  _
                    ByVal 前回締日 As Date,  _
                    ByVal 前回締日残高 As Integer,  _
                    ByVal 今回売上額 As Integer,  _
                    ByVal 調整額 As Integer,  _
                    ByVal 消費税額 As Integer,  _
                    ByVal 今回入金額 As Integer,  _
                    ByVal 今回入金日 As Date,  _
                    ByVal 今回売掛金 As Integer,  _
                    ByVal 次月繰越 As Integer) As Q取引先マスターRow
            Dim rowQ取引先マスターRow As Q取引先マスターRow = CType(Me.NewRow,Q取引先マスターRow)
            Dim columnValuesArray() As Object = New Object() {取引先コード, 取引先名, フリガナ, 郵便番号, 住所１, 住所２, 電話番号, ファックス, Ｅメール, ＵＲＬ, 担当部署, 担当者, 担当者電話番号, 摘要, 銀行コード, 支店コード, 銀行支店コード代入用, 支店名代入用, 預金種別, 口座番号, 口座名義, 入力日, 銀行名, 銀行名カナ, 支店名, 支店名カナ, 敬称, 担当者コード, 締日, 入金日, 前回締日, 前回締日残高, 今回売上額, 調整額, 消費税額, 今回入金額, 今回入金日, 今回売掛金, 次月繰越}
            rowQ取引先マスターRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ取引先マスターRow)
            Return rowQ取引先マスターRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy取引先コード(ByVal 取引先コード As Integer) As Q取引先マスターRow
            Return CType(Me.Rows.Find(New Object() {取引先コード}),Q取引先マスターRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q取引先マスターDataTable = CType(MyBase.Clone,Q取引先マスターDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q取引先マスターDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column取引先コード = MyBase.Columns("取引先コード")
            Me.column取引先名 = MyBase.Columns("取引先名")
            Me.columnフリガナ = MyBase.Columns("フリガナ")
            Me.column郵便番号 = MyBase.Columns("郵便番号")
            Me.column住所１ = MyBase.Columns("住所１")
            Me.column住所２ = MyBase.Columns("住所２")
            Me.column電話番号 = MyBase.Columns("電話番号")
            Me.columnファックス = MyBase.Columns("ファックス")
            Me.columnＥメール = MyBase.Columns("Ｅメール")
            Me.columnＵＲＬ = MyBase.Columns("ＵＲＬ")
            Me.column担当部署 = MyBase.Columns("担当部署")
            Me.column担当者 = MyBase.Columns("担当者")
            Me.column担当者電話番号 = MyBase.Columns("担当者電話番号")
            Me.column摘要 = MyBase.Columns("摘要")
            Me.column銀行コード = MyBase.Columns("銀行コード")
            Me.column支店コード = MyBase.Columns("支店コード")
            Me.column銀行支店コード代入用 = MyBase.Columns("銀行支店コード代入用")
            Me.column支店名代入用 = MyBase.Columns("支店名代入用")
            Me.column預金種別 = MyBase.Columns("預金種別")
            Me.column口座番号 = MyBase.Columns("口座番号")
            Me.column口座名義 = MyBase.Columns("口座名義")
            Me.column入力日 = MyBase.Columns("入力日")
            Me.column銀行名 = MyBase.Columns("銀行名")
            Me.column銀行名カナ = MyBase.Columns("銀行名カナ")
            Me.column支店名 = MyBase.Columns("支店名")
            Me.column支店名カナ = MyBase.Columns("支店名カナ")
            Me.column敬称 = MyBase.Columns("敬称")
            Me.column担当者コード = MyBase.Columns("担当者コード")
            Me.column締日 = MyBase.Columns("締日")
            Me.column入金日 = MyBase.Columns("入金日")
            Me.column前回締日 = MyBase.Columns("前回締日")
            Me.column前回締日残高 = MyBase.Columns("前回締日残高")
            Me.column今回売上額 = MyBase.Columns("今回売上額")
            Me.column調整額 = MyBase.Columns("調整額")
            Me.column消費税額 = MyBase.Columns("消費税額")
            Me.column今回入金額 = MyBase.Columns("今回入金額")
            Me.column今回入金日 = MyBase.Columns("今回入金日")
            Me.column今回売掛金 = MyBase.Columns("今回売掛金")
            Me.column次月繰越 = MyBase.Columns("次月繰越")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column取引先コード = New Global.System.Data.DataColumn("取引先コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先コード)
            Me.column取引先名 = New Global.System.Data.DataColumn("取引先名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先名)
            Me.columnフリガナ = New Global.System.Data.DataColumn("フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnフリガナ)
            Me.column郵便番号 = New Global.System.Data.DataColumn("郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵便番号)
            Me.column住所１ = New Global.System.Data.DataColumn("住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所１)
            Me.column住所２ = New Global.System.Data.DataColumn("住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所２)
            Me.column電話番号 = New Global.System.Data.DataColumn("電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電話番号)
            Me.columnファックス = New Global.System.Data.DataColumn("ファックス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnファックス)
            Me.columnＥメール = New Global.System.Data.DataColumn("Ｅメール", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＥメール)
            Me.columnＵＲＬ = New Global.System.Data.DataColumn("ＵＲＬ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＵＲＬ)
            Me.column担当部署 = New Global.System.Data.DataColumn("担当部署", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当部署)
            Me.column担当者 = New Global.System.Data.DataColumn("担当者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者)
            Me.column担当者電話番号 = New Global.System.Data.DataColumn("担当者電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者電話番号)
            Me.column摘要 = New Global.System.Data.DataColumn("摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要)
            Me.column銀行コード = New Global.System.Data.DataColumn("銀行コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行コード)
            Me.column支店コード = New Global.System.Data.DataColumn("支店コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店コード)
            Me.column銀行支店コード代入用 = New Global.System.Data.DataColumn("銀行支店コード代入用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行支店コード代入用)
            Me.column支店名代入用 = New Global.System.Data.DataColumn("支店名代入用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名代入用)
            Me.column預金種別 = New Global.System.Data.DataColumn("預金種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column預金種別)
            Me.column口座番号 = New Global.System.Data.DataColumn("口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座番号)
            Me.column口座名義 = New Global.System.Data.DataColumn("口座名義", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座名義)
            Me.column入力日 = New Global.System.Data.DataColumn("入力日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力日)
            Me.column銀行名 = New Global.System.Data.DataColumn("銀行名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行名)
            Me.column銀行名カナ = New Global.System.Data.DataColumn("銀行名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行名カナ)
            Me.column支店名 = New Global.System.Data.DataColumn("支店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名)
            Me.column支店名カナ = New Global.System.Data.DataColumn("支店名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名カナ)
            Me.column敬称 = New Global.System.Data.DataColumn("敬称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敬称)
            Me.column担当者コード = New Global.System.Data.DataColumn("担当者コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者コード)
            Me.column締日 = New Global.System.Data.DataColumn("締日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column締日)
            Me.column入金日 = New Global.System.Data.DataColumn("入金日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入金日)
            Me.column前回締日 = New Global.System.Data.DataColumn("前回締日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前回締日)
            Me.column前回締日残高 = New Global.System.Data.DataColumn("前回締日残高", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前回締日残高)
            Me.column今回売上額 = New Global.System.Data.DataColumn("今回売上額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column今回売上額)
            Me.column調整額 = New Global.System.Data.DataColumn("調整額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column調整額)
            Me.column消費税額 = New Global.System.Data.DataColumn("消費税額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column消費税額)
            Me.column今回入金額 = New Global.System.Data.DataColumn("今回入金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column今回入金額)
            Me.column今回入金日 = New Global.System.Data.DataColumn("今回入金日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column今回入金日)
            Me.column今回売掛金 = New Global.System.Data.DataColumn("今回売掛金", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column今回売掛金)
            Me.column次月繰越 = New Global.System.Data.DataColumn("次月繰越", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column次月繰越)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column取引先コード}, true))
            Me.column取引先コード.AllowDBNull = false
            Me.column取引先コード.Unique = true
            Me.column取引先名.AllowDBNull = false
            Me.column取引先名.MaxLength = 255
            Me.columnフリガナ.AllowDBNull = false
            Me.columnフリガナ.MaxLength = 30
            Me.column郵便番号.MaxLength = 8
            Me.column住所１.MaxLength = 255
            Me.column住所２.MaxLength = 255
            Me.column電話番号.MaxLength = 12
            Me.columnファックス.MaxLength = 12
            Me.columnＥメール.MaxLength = 200
            Me.columnＵＲＬ.MaxLength = 200
            Me.column担当部署.MaxLength = 20
            Me.column担当者.MaxLength = 20
            Me.column担当者電話番号.MaxLength = 13
            Me.column摘要.MaxLength = 2147483647
            Me.column銀行コード.MaxLength = 4
            Me.column支店コード.MaxLength = 3
            Me.column銀行支店コード代入用.MaxLength = 8
            Me.column支店名代入用.MaxLength = 50
            Me.column預金種別.MaxLength = 8
            Me.column口座番号.MaxLength = 7
            Me.column口座名義.MaxLength = 255
            Me.column銀行名.MaxLength = 255
            Me.column銀行名カナ.MaxLength = 255
            Me.column支店名.MaxLength = 255
            Me.column支店名カナ.MaxLength = 255
            Me.column敬称.MaxLength = 4
            Me.column締日.MaxLength = 20
            Me.column入金日.MaxLength = 20
            Me.column今回売掛金.ReadOnly = true
            Me.column次月繰越.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ取引先マスターRow() As Q取引先マスターRow
            Return CType(Me.NewRow,Q取引先マスターRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q取引先マスターRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q取引先マスターRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q取引先マスターRowChangedEvent) Is Nothing) Then
                RaiseEvent Q取引先マスターRowChanged(Me, New Q取引先マスターRowChangeEvent(CType(e.Row,Q取引先マスターRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q取引先マスターRowChangingEvent) Is Nothing) Then
                RaiseEvent Q取引先マスターRowChanging(Me, New Q取引先マスターRowChangeEvent(CType(e.Row,Q取引先マスターRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q取引先マスターRowDeletedEvent) Is Nothing) Then
                RaiseEvent Q取引先マスターRowDeleted(Me, New Q取引先マスターRowChangeEvent(CType(e.Row,Q取引先マスターRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q取引先マスターRowDeletingEvent) Is Nothing) Then
                RaiseEvent Q取引先マスターRowDeleting(Me, New Q取引先マスターRowChangeEvent(CType(e.Row,Q取引先マスターRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ取引先マスターRow(ByVal row As Q取引先マスターRow)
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
            attribute2.FixedValue = "Q取引先マスターDataTable"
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
    Partial Public Class Q入金予定表DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q入金予定表Row)
        
        Private column売上日付 As Global.System.Data.DataColumn
        
        Private column伝票番号 As Global.System.Data.DataColumn
        
        Private column売上先コード As Global.System.Data.DataColumn
        
        Private column売上先名 As Global.System.Data.DataColumn
        
        Private column標準価額 As Global.System.Data.DataColumn
        
        Private column販売価額 As Global.System.Data.DataColumn
        
        Private column売上価額 As Global.System.Data.DataColumn
        
        Private column値引額 As Global.System.Data.DataColumn
        
        Private column仕切価額 As Global.System.Data.DataColumn
        
        Private column売上消費税率 As Global.System.Data.DataColumn
        
        Private column消費税額 As Global.System.Data.DataColumn
        
        Private column入金金額 As Global.System.Data.DataColumn
        
        Private column入金予定日 As Global.System.Data.DataColumn
        
        Private column入金顛末 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q入金予定表"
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
        Public ReadOnly Property 売上先コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column売上先コード
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q入金予定表RowChanging As Q入金予定表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q入金予定表RowChanged As Q入金予定表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q入金予定表RowDeleting As Q入金予定表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q入金予定表RowDeleted As Q入金予定表RowChangeEventHandler
        
    End Class
    
End Class
