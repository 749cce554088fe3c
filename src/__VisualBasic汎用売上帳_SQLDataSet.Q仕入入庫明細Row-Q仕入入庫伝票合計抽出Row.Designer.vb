Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q仕入入庫明細Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 商品名() As String
            Get
                Return CType(Me(Me.tableQ仕入入庫明細.商品名Column),String)
            End Get
            Set
                Me(Me.tableQ仕入入庫明細.商品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 分類コード() As Integer
            Get
                Return CType(Me(Me.tableQ仕入入庫明細.分類コードColumn),Integer)
            End Get
            Set
                Me(Me.tableQ仕入入庫明細.分類コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入入庫明細.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入入庫明細' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入入庫明細.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入合計() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入入庫明細.仕入合計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入入庫明細' にある列 '仕入合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入入庫明細.仕入合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 期末残高() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入入庫明細.期末残高Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入入庫明細' にある列 '期末残高' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入入庫明細.期末残高Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is伝票番号Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入入庫明細.伝票番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set伝票番号Null()
            Me(Me.tableQ仕入入庫明細.伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入日付Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入入庫明細.仕入日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入日付Null()
            Me(Me.tableQ仕入入庫明細.仕入日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is入庫商品コードNull() As Boolean
            Return Me.IsNull(Me.tableQ仕入入庫明細.入庫商品コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set入庫商品コードNull()
            Me(Me.tableQ仕入入庫明細.入庫商品コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is入庫数量Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入入庫明細.入庫数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set入庫数量Null()
            Me(Me.tableQ仕入入庫明細.入庫数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入価格Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入入庫明細.仕入価格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入価格Null()
            Me(Me.tableQ仕入入庫明細.仕入価格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入入庫明細.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set分類名Null()
            Me(Me.tableQ仕入入庫明細.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入合計Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入入庫明細.仕入合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入合計Null()
            Me(Me.tableQ仕入入庫明細.仕入合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is期末残高Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入入庫明細.期末残高Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set期末残高Null()
            Me(Me.tableQ仕入入庫明細.期末残高Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Q売上出庫明細Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ売上出庫明細 As Q売上出庫明細DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ売上出庫明細 = CType(Me.Table,Q売上出庫明細DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ売上出庫明細.伝票番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q売上出庫明細' にある列 '伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ売上出庫明細.伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 明細番号() As Integer
            Get
                Return CType(Me(Me.tableQ売上出庫明細.明細番号Column),Integer)
            End Get
            Set
                Me(Me.tableQ売上出庫明細.明細番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 売上日付() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ売上出庫明細.売上日付Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q売上出庫明細' にある列 '売上日付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ売上出庫明細.売上日付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 出庫商品コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ売上出庫明細.出庫商品コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q売上出庫明細' にある列 '出庫商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ売上出庫明細.出庫商品コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 出庫数量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ売上出庫明細.出庫数量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q売上出庫明細' にある列 '出庫数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ売上出庫明細.出庫数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 出庫チェック() As Boolean
            Get
                Return CType(Me(Me.tableQ売上出庫明細.出庫チェックColumn),Boolean)
            End Get
            Set
                Me(Me.tableQ売上出庫明細.出庫チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 標準価格() As Integer
            Get
                Return CType(Me(Me.tableQ売上出庫明細.標準価格Column),Integer)
            End Get
            Set
                Me(Me.tableQ売上出庫明細.標準価格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 販売価格() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ売上出庫明細.販売価格Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q売上出庫明細' にある列 '販売価格' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ売上出庫明細.販売価格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 売上掛け率() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ売上出庫明細.売上掛け率Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q売上出庫明細' にある列 '売上掛け率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ売上出庫明細.売上掛け率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 商品名() As String
            Get
                Return CType(Me(Me.tableQ売上出庫明細.商品名Column),String)
            End Get
            Set
                Me(Me.tableQ売上出庫明細.商品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 分類コード() As Integer
            Get
                Return CType(Me(Me.tableQ売上出庫明細.分類コードColumn),Integer)
            End Get
            Set
                Me(Me.tableQ売上出庫明細.分類コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ売上出庫明細.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q売上出庫明細' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ売上出庫明細.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 売上合計() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ売上出庫明細.売上合計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q売上出庫明細' にある列 '売上合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ売上出庫明細.売上合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 期末残高() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ売上出庫明細.期末残高Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q売上出庫明細' にある列 '期末残高' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ売上出庫明細.期末残高Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is伝票番号Null() As Boolean
            Return Me.IsNull(Me.tableQ売上出庫明細.伝票番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set伝票番号Null()
            Me(Me.tableQ売上出庫明細.伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is売上日付Null() As Boolean
            Return Me.IsNull(Me.tableQ売上出庫明細.売上日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set売上日付Null()
            Me(Me.tableQ売上出庫明細.売上日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is出庫商品コードNull() As Boolean
            Return Me.IsNull(Me.tableQ売上出庫明細.出庫商品コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set出庫商品コードNull()
            Me(Me.tableQ売上出庫明細.出庫商品コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is出庫数量Null() As Boolean
            Return Me.IsNull(Me.tableQ売上出庫明細.出庫数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set出庫数量Null()
            Me(Me.tableQ売上出庫明細.出庫数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is販売価格Null() As Boolean
            Return Me.IsNull(Me.tableQ売上出庫明細.販売価格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set販売価格Null()
            Me(Me.tableQ売上出庫明細.販売価格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is売上掛け率Null() As Boolean
            Return Me.IsNull(Me.tableQ売上出庫明細.売上掛け率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set売上掛け率Null()
            Me(Me.tableQ売上出庫明細.売上掛け率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQ売上出庫明細.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set分類名Null()
            Me(Me.tableQ売上出庫明細.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is売上合計Null() As Boolean
            Return Me.IsNull(Me.tableQ売上出庫明細.売上合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set売上合計Null()
            Me(Me.tableQ売上出庫明細.売上合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is期末残高Null() As Boolean
            Return Me.IsNull(Me.tableQ売上出庫明細.期末残高Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set期末残高Null()
            Me(Me.tableQ売上出庫明細.期末残高Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T抽出Row
        Inherits Global.System.Data.DataRow
        
        Private tableT抽出 As T抽出DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT抽出 = CType(Me.Table,T抽出DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property キーコード() As String
            Get
                Return CType(Me(Me.tableT抽出.キーコードColumn),String)
            End Get
            Set
                Me(Me.tableT抽出.キーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 伝票番号抽出() As String
            Get
                Try 
                    Return CType(Me(Me.tableT抽出.伝票番号抽出Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T抽出' にある列 '伝票番号抽出' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT抽出.伝票番号抽出Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is伝票番号抽出Null() As Boolean
            Return Me.IsNull(Me.tableT抽出.伝票番号抽出Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set伝票番号抽出Null()
            Me(Me.tableT抽出.伝票番号抽出Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q仕入入庫伝票合計抽出Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ仕入入庫伝票合計抽出 As Q仕入入庫伝票合計抽出DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ仕入入庫伝票合計抽出 = CType(Me.Table,Q仕入入庫伝票合計抽出DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 伝票番号() As String
            Get
                Return CType(Me(Me.tableQ仕入入庫伝票合計抽出.伝票番号Column),String)
            End Get
            Set
                Me(Me.tableQ仕入入庫伝票合計抽出.伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入価額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入入庫伝票合計抽出.仕入価額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入入庫伝票合計抽出' にある列 '仕入価額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入入庫伝票合計抽出.仕入価額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入消費税率() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入入庫伝票合計抽出.仕入消費税率Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入入庫伝票合計抽出' にある列 '仕入消費税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入入庫伝票合計抽出.仕入消費税率Column) = value
            End Set
        End Property
        
    End Class
    
End Class
