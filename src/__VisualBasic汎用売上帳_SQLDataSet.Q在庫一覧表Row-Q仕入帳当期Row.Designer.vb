Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q在庫一覧表Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 評価価格() As Integer
            Get
                Return CType(Me(Me.tableQ在庫一覧表.評価価格Column),Integer)
            End Get
            Set
                Me(Me.tableQ在庫一覧表.評価価格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 期末残高() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ在庫一覧表.期末残高Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q在庫一覧表' にある列 '期末残高' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ在庫一覧表.期末残高Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ在庫一覧表.金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q在庫一覧表' にある列 '金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ在庫一覧表.金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQ在庫一覧表.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set分類名Null()
            Me(Me.tableQ在庫一覧表.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is期首残高Null() As Boolean
            Return Me.IsNull(Me.tableQ在庫一覧表.期首残高Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set期首残高Null()
            Me(Me.tableQ在庫一覧表.期首残高Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is入庫数量の合計Null() As Boolean
            Return Me.IsNull(Me.tableQ在庫一覧表.入庫数量の合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set入庫数量の合計Null()
            Me(Me.tableQ在庫一覧表.入庫数量の合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is入庫計Null() As Boolean
            Return Me.IsNull(Me.tableQ在庫一覧表.入庫計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set入庫計Null()
            Me(Me.tableQ在庫一覧表.入庫計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is出庫数量の合計Null() As Boolean
            Return Me.IsNull(Me.tableQ在庫一覧表.出庫数量の合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set出庫数量の合計Null()
            Me(Me.tableQ在庫一覧表.出庫数量の合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is出庫計Null() As Boolean
            Return Me.IsNull(Me.tableQ在庫一覧表.出庫計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set出庫計Null()
            Me(Me.tableQ在庫一覧表.出庫計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is期末残高Null() As Boolean
            Return Me.IsNull(Me.tableQ在庫一覧表.期末残高Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set期末残高Null()
            Me(Me.tableQ在庫一覧表.期末残高Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is金額Null() As Boolean
            Return Me.IsNull(Me.tableQ在庫一覧表.金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set金額Null()
            Me(Me.tableQ在庫一覧表.金額Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Q仕入帳累積Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ仕入帳累積 As Q仕入帳累積DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ仕入帳累積 = CType(Me.Table,Q仕入帳累積DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入日付() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳累積.仕入日付Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳累積' にある列 '仕入日付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳累積.仕入日付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 伝票番号() As String
            Get
                Return CType(Me(Me.tableQ仕入帳累積.伝票番号Column),String)
            End Get
            Set
                Me(Me.tableQ仕入帳累積.伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入庫商品コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳累積.入庫商品コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳累積' にある列 '入庫商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳累積.入庫商品コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 商品名() As String
            Get
                Return CType(Me(Me.tableQ仕入帳累積.商品名Column),String)
            End Get
            Set
                Me(Me.tableQ仕入帳累積.商品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入庫数量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳累積.入庫数量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳累積' にある列 '入庫数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳累積.入庫数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入先コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳累積.仕入先コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳累積' にある列 '仕入先コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳累積.仕入先コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入先名() As String
            Get
                Return CType(Me(Me.tableQ仕入帳累積.仕入先名Column),String)
            End Get
            Set
                Me(Me.tableQ仕入帳累積.仕入先名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入価格() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳累積.仕入価格Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳累積' にある列 '仕入価格' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳累積.仕入価格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入合計() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳累積.仕入合計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳累積' にある列 '仕入合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳累積.仕入合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入形態() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳累積.仕入形態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳累積' にある列 '仕入形態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳累積.仕入形態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払予定日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳累積.支払予定日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳累積' にある列 '支払予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳累積.支払予定日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 明細番号() As Integer
            Get
                Return CType(Me(Me.tableQ仕入帳累積.明細番号Column),Integer)
            End Get
            Set
                Me(Me.tableQ仕入帳累積.明細番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入日付Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入帳累積.仕入日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入日付Null()
            Me(Me.tableQ仕入帳累積.仕入日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is入庫商品コードNull() As Boolean
            Return Me.IsNull(Me.tableQ仕入帳累積.入庫商品コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set入庫商品コードNull()
            Me(Me.tableQ仕入帳累積.入庫商品コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is入庫数量Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入帳累積.入庫数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set入庫数量Null()
            Me(Me.tableQ仕入帳累積.入庫数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入先コードNull() As Boolean
            Return Me.IsNull(Me.tableQ仕入帳累積.仕入先コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入先コードNull()
            Me(Me.tableQ仕入帳累積.仕入先コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入価格Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入帳累積.仕入価格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入価格Null()
            Me(Me.tableQ仕入帳累積.仕入価格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入合計Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入帳累積.仕入合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入合計Null()
            Me(Me.tableQ仕入帳累積.仕入合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入形態Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入帳累積.仕入形態Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入形態Null()
            Me(Me.tableQ仕入帳累積.仕入形態Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is支払予定日Null() As Boolean
            Return Me.IsNull(Me.tableQ仕入帳累積.支払予定日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set支払予定日Null()
            Me(Me.tableQ仕入帳累積.支払予定日Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q仕入帳当期Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ仕入帳当期 = CType(Me.Table,Q仕入帳当期DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入日付() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳当期.仕入日付Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳当期' にある列 '仕入日付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳当期.仕入日付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 伝票番号() As String
            Get
                Return CType(Me(Me.tableQ仕入帳当期.伝票番号Column),String)
            End Get
            Set
                Me(Me.tableQ仕入帳当期.伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入庫商品コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳当期.入庫商品コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳当期' にある列 '入庫商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳当期.入庫商品コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 商品名() As String
            Get
                Return CType(Me(Me.tableQ仕入帳当期.商品名Column),String)
            End Get
            Set
                Me(Me.tableQ仕入帳当期.商品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入庫数量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳当期.入庫数量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳当期' にある列 '入庫数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳当期.入庫数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入先コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳当期.仕入先コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳当期' にある列 '仕入先コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳当期.仕入先コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入先名() As String
            Get
                Return CType(Me(Me.tableQ仕入帳当期.仕入先名Column),String)
            End Get
            Set
                Me(Me.tableQ仕入帳当期.仕入先名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入価格() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳当期.仕入価格Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳当期' にある列 '仕入価格' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳当期.仕入価格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入合計() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳当期.仕入合計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳当期' にある列 '仕入合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳当期.仕入合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入形態() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳当期.仕入形態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳当期' にある列 '仕入形態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳当期.仕入形態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払予定日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ仕入帳当期.支払予定日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q仕入帳当期' にある列 '支払予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ仕入帳当期.支払予定日Column) = value
            End Set
        End Property
        
    End Class
    
End Class
