Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q分類抽出Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ分類抽出 As Q分類抽出DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 分類コード() As Integer
            Get
                Return CType(Me(Me.tableQ分類抽出.分類コードColumn),Integer)
            End Get
            Set
                Me(Me.tableQ分類抽出.分類コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ分類抽出.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q分類抽出' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ分類抽出.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 商品コード() As Integer
            Get
                Return CType(Me(Me.tableQ分類抽出.商品コードColumn),Integer)
            End Get
            Set
                Me(Me.tableQ分類抽出.商品コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 商品名() As String
            Get
                Return CType(Me(Me.tableQ分類抽出.商品名Column),String)
            End Get
            Set
                Me(Me.tableQ分類抽出.商品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQ分類抽出.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set分類名Null()
            Me(Me.tableQ分類抽出.分類名Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q商品抽出Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ商品抽出 As Q商品抽出DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ商品抽出 = CType(Me.Table,Q商品抽出DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 商品コード() As Integer
            Get
                Return CType(Me(Me.tableQ商品抽出.商品コードColumn),Integer)
            End Get
            Set
                Me(Me.tableQ商品抽出.商品コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 商品名() As String
            Get
                Return CType(Me(Me.tableQ商品抽出.商品名Column),String)
            End Get
            Set
                Me(Me.tableQ商品抽出.商品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ商品抽出.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q商品抽出' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ商品抽出.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 標準価格() As Integer
            Get
                Return CType(Me(Me.tableQ商品抽出.標準価格Column),Integer)
            End Get
            Set
                Me(Me.tableQ商品抽出.標準価格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 評価価格() As Integer
            Get
                Return CType(Me(Me.tableQ商品抽出.評価価格Column),Integer)
            End Get
            Set
                Me(Me.tableQ商品抽出.評価価格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 分類コード() As Integer
            Get
                Return CType(Me(Me.tableQ商品抽出.分類コードColumn),Integer)
            End Get
            Set
                Me(Me.tableQ商品抽出.分類コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 税区分() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ商品抽出.税区分Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q商品抽出' にある列 '税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ商品抽出.税区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 摘要() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ商品抽出.摘要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q商品抽出' にある列 '摘要' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ商品抽出.摘要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 期首残高() As Integer
            Get
                Return CType(Me(Me.tableQ商品抽出.期首残高Column),Integer)
            End Get
            Set
                Me(Me.tableQ商品抽出.期首残高Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 画像パス() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ商品抽出.画像パスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q商品抽出' にある列 '画像パス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ商品抽出.画像パスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property txtImageNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ商品抽出.txtImageNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q商品抽出' にある列 'txtImageNote' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ商品抽出.txtImageNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQ商品抽出.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set分類名Null()
            Me(Me.tableQ商品抽出.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.tableQ商品抽出.税区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set税区分Null()
            Me(Me.tableQ商品抽出.税区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is摘要Null() As Boolean
            Return Me.IsNull(Me.tableQ商品抽出.摘要Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set摘要Null()
            Me(Me.tableQ商品抽出.摘要Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is画像パスNull() As Boolean
            Return Me.IsNull(Me.tableQ商品抽出.画像パスColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set画像パスNull()
            Me(Me.tableQ商品抽出.画像パスColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstxtImageNoteNull() As Boolean
            Return Me.IsNull(Me.tableQ商品抽出.txtImageNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettxtImageNoteNull()
            Me(Me.tableQ商品抽出.txtImageNoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T期間抽出Row
        Inherits Global.System.Data.DataRow
        
        Private tableT期間抽出 As T期間抽出DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT期間抽出 = CType(Me.Table,T期間抽出DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 今回締日最初() As Date
            Get
                Return CType(Me(Me.tableT期間抽出.今回締日最初Column),Date)
            End Get
            Set
                Me(Me.tableT期間抽出.今回締日最初Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 今回締日最終() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT期間抽出.今回締日最終Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T期間抽出' にある列 '今回締日最終' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT期間抽出.今回締日最終Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is今回締日最終Null() As Boolean
            Return Me.IsNull(Me.tableT期間抽出.今回締日最終Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set今回締日最終Null()
            Me(Me.tableT期間抽出.今回締日最終Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T請求書抽出Row
        Inherits Global.System.Data.DataRow
        
        Private tableT請求書抽出 As T請求書抽出DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT請求書抽出 = CType(Me.Table,T請求書抽出DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property キーコード() As String
            Get
                Return CType(Me(Me.tableT請求書抽出.キーコードColumn),String)
            End Get
            Set
                Me(Me.tableT請求書抽出.キーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 取引先コード抽出() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT請求書抽出.取引先コード抽出Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T請求書抽出' にある列 '取引先コード抽出' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT請求書抽出.取引先コード抽出Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is取引先コード抽出Null() As Boolean
            Return Me.IsNull(Me.tableT請求書抽出.取引先コード抽出Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set取引先コード抽出Null()
            Me(Me.tableT請求書抽出.取引先コード抽出Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q請求書抽出Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ請求書抽出 As Q請求書抽出DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ請求書抽出 = CType(Me.Table,Q請求書抽出DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 売上日付() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ請求書抽出.売上日付Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q請求書抽出' にある列 '売上日付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ請求書抽出.売上日付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 取引先コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ請求書抽出.取引先コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q請求書抽出' にある列 '取引先コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ請求書抽出.取引先コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 取引先名() As String
            Get
                Return CType(Me(Me.tableQ請求書抽出.取引先名Column),String)
            End Get
            Set
                Me(Me.tableQ請求書抽出.取引先名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 伝票番号() As String
            Get
                Return CType(Me(Me.tableQ請求書抽出.伝票番号Column),String)
            End Get
            Set
                Me(Me.tableQ請求書抽出.伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 締日() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ請求書抽出.締日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q請求書抽出' にある列 '締日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ請求書抽出.締日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 商品名() As String
            Get
                Return CType(Me(Me.tableQ請求書抽出.商品名Column),String)
            End Get
            Set
                Me(Me.tableQ請求書抽出.商品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 出庫数量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ請求書抽出.出庫数量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q請求書抽出' にある列 '出庫数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ請求書抽出.出庫数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 販売価格() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ請求書抽出.販売価格Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q請求書抽出' にある列 '販売価格' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ請求書抽出.販売価格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 売上合計() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ請求書抽出.売上合計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q請求書抽出' にある列 '売上合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ請求書抽出.売上合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 売上消費税率() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ請求書抽出.売上消費税率Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q請求書抽出' にある列 '売上消費税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ請求書抽出.売上消費税率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 消費税額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ請求書抽出.消費税額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q請求書抽出' にある列 '消費税額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ請求書抽出.消費税額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 今回売掛金() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ請求書抽出.今回売掛金Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q請求書抽出' にある列 '今回売掛金' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ請求書抽出.今回売掛金Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 今回入金日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ請求書抽出.今回入金日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q請求書抽出' にある列 '今回入金日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ請求書抽出.今回入金日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 今回入金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ請求書抽出.今回入金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q請求書抽出' にある列 '今回入金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ請求書抽出.今回入金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 担当者コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ請求書抽出.担当者コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q請求書抽出' にある列 '担当者コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ請求書抽出.担当者コードColumn) = value
            End Set
        End Property
    End Class
End Class
