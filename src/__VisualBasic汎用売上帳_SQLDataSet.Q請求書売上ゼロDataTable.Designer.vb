Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q請求書売上ゼロDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q請求書売上ゼロRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ請求書売上ゼロRow(ByVal row As Q請求書売上ゼロRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ請求書売上ゼロRow( _
                    ByVal 売上日付 As Date,  _
                    ByVal 取引先コード As Integer,  _
                    ByVal 取引先名 As String,  _
                    ByVal フリガナ As String,  _
                    ByVal 郵便番号 As String,  _
                    ByVal 住所１ As String,  _
                    ByVal 住所２ As String,  _
                    ByVal 電話番号 As String,  _
                    ByVal 敬称 As String,  _
                    ByVal ファックス As String,  _
                    ByVal Ｅメール As String,  _
                    ByVal ＵＲＬ As String,  _
                    ByVal 担当部署 As String,  _
                    ByVal 担当者コード As Integer,  _
                    ByVal 担当者電話番号 As String,  _
                    ByVal 担当者 As String,  _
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
                    ByVal 今回締日最初 As Date,  _
                    ByVal 今回締日最終 As Date) As Q請求書売上ゼロRow
            Dim rowQ請求書売上ゼロRow As Q請求書売上ゼロRow = CType(Me.NewRow,Q請求書売上ゼロRow)
            Dim columnValuesArray() As Object = New Object() {売上日付, 取引先コード, 取引先名, フリガナ, 郵便番号, 住所１, 住所２, 電話番号, 敬称, ファックス, Ｅメール, ＵＲＬ, 担当部署, 担当者コード, 担当者電話番号, 担当者, 摘要, 銀行コード, 支店コード, 銀行支店コード代入用, 支店名代入用, 預金種別, 口座番号, 口座名義, 入力日, 銀行名, 銀行名カナ, 支店名, 支店名カナ, 締日, 入金日, 前回締日, 前回締日残高, 今回売上額, 調整額, 消費税額, 今回入金額, 今回入金日, 今回売掛金, 今回締日最初, 今回締日最終}
            rowQ請求書売上ゼロRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ請求書売上ゼロRow)
            Return rowQ請求書売上ゼロRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy今回締日最初(ByVal 今回締日最初 As Date) As Q請求書売上ゼロRow
            Return CType(Me.Rows.Find(New Object() {今回締日最初}),Q請求書売上ゼロRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q請求書売上ゼロDataTable = CType(MyBase.Clone,Q請求書売上ゼロDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q請求書売上ゼロDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column売上日付 = MyBase.Columns("売上日付")
            Me.column取引先コード = MyBase.Columns("取引先コード")
            Me.column取引先名 = MyBase.Columns("取引先名")
            Me.columnフリガナ = MyBase.Columns("フリガナ")
            Me.column郵便番号 = MyBase.Columns("郵便番号")
            Me.column住所１ = MyBase.Columns("住所１")
            Me.column住所２ = MyBase.Columns("住所２")
            Me.column電話番号 = MyBase.Columns("電話番号")
            Me.column敬称 = MyBase.Columns("敬称")
            Me.columnファックス = MyBase.Columns("ファックス")
            Me.columnＥメール = MyBase.Columns("Ｅメール")
            Me.columnＵＲＬ = MyBase.Columns("ＵＲＬ")
            Me.column担当部署 = MyBase.Columns("担当部署")
            Me.column担当者コード = MyBase.Columns("担当者コード")
            Me.column担当者電話番号 = MyBase.Columns("担当者電話番号")
            Me.column担当者 = MyBase.Columns("担当者")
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
            Me.column今回締日最初 = MyBase.Columns("今回締日最初")
            Me.column今回締日最終 = MyBase.Columns("今回締日最終")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column売上日付 = New Global.System.Data.DataColumn("売上日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売上日付)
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
            Me.column敬称 = New Global.System.Data.DataColumn("敬称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敬称)
            Me.columnファックス = New Global.System.Data.DataColumn("ファックス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnファックス)
            Me.columnＥメール = New Global.System.Data.DataColumn("Ｅメール", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＥメール)
            Me.columnＵＲＬ = New Global.System.Data.DataColumn("ＵＲＬ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＵＲＬ)
            Me.column担当部署 = New Global.System.Data.DataColumn("担当部署", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当部署)
            Me.column担当者コード = New Global.System.Data.DataColumn("担当者コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者コード)
            Me.column担当者電話番号 = New Global.System.Data.DataColumn("担当者電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者電話番号)
            Me.column担当者 = New Global.System.Data.DataColumn("担当者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者)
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
            Me.column今回締日最初 = New Global.System.Data.DataColumn("今回締日最初", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column今回締日最初)
            Me.column今回締日最終 = New Global.System.Data.DataColumn("今回締日最終", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column今回締日最終)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column今回締日最初}, true))
            Me.column取引先名.AllowDBNull = false
            Me.column取引先名.MaxLength = 255
            Me.columnフリガナ.AllowDBNull = false
            Me.columnフリガナ.MaxLength = 30
            Me.column郵便番号.MaxLength = 8
            Me.column住所１.MaxLength = 255
            Me.column住所２.MaxLength = 255
            Me.column電話番号.MaxLength = 12
            Me.column敬称.MaxLength = 4
            Me.columnファックス.MaxLength = 12
            Me.columnＥメール.MaxLength = 200
            Me.columnＵＲＬ.MaxLength = 200
            Me.column担当部署.MaxLength = 20
            Me.column担当者電話番号.MaxLength = 13
            Me.column担当者.MaxLength = 20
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
            Me.column締日.MaxLength = 20
            Me.column入金日.MaxLength = 20
            Me.column今回売掛金.ReadOnly = true
            Me.column今回締日最初.AllowDBNull = false
            Me.column今回締日最初.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ請求書売上ゼロRow() As Q請求書売上ゼロRow
            Return CType(Me.NewRow,Q請求書売上ゼロRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q請求書売上ゼロRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q請求書売上ゼロRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q請求書売上ゼロRowChanged(Me, New Q請求書売上ゼロRowChangeEvent(CType(e.Row,Q請求書売上ゼロRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q請求書売上ゼロRowChanging(Me, New Q請求書売上ゼロRowChangeEvent(CType(e.Row,Q請求書売上ゼロRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q請求書売上ゼロRowDeleted(Me, New Q請求書売上ゼロRowChangeEvent(CType(e.Row,Q請求書売上ゼロRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q請求書売上ゼロRowDeleting(Me, New Q請求書売上ゼロRowChangeEvent(CType(e.Row,Q請求書売上ゼロRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ請求書売上ゼロRow(ByVal row As Q請求書売上ゼロRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
