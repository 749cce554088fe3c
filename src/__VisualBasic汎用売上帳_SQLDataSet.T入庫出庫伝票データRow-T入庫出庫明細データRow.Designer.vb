Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T入庫出庫伝票データRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 取引先コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫伝票データ.取引先コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫伝票データ' にある列 '取引先コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫伝票データ.取引先コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 納品先コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫伝票データ.納品先コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫伝票データ' にある列 '納品先コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫伝票データ.納品先コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 売上担当者コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫伝票データ.売上担当者コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫伝票データ' にある列 '売上担当者コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫伝票データ.売上担当者コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 売上消費税率() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫伝票データ.売上消費税率Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫伝票データ' にある列 '売上消費税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫伝票データ.売上消費税率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 売上形態() As String
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫伝票データ.売上形態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫伝票データ' にある列 '売上形態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫伝票データ.売上形態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫伝票データ.備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫伝票データ' にある列 '備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫伝票データ.備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 値引額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫伝票データ.値引額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫伝票データ' にある列 '値引額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫伝票データ.値引額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払予定日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫伝票データ.支払予定日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫伝票データ' にある列 '支払予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫伝票データ.支払予定日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入金予定日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫伝票データ.入金予定日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫伝票データ' にある列 '入金予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫伝票データ.入金予定日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入力日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫伝票データ.入力日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫伝票データ' にある列 '入力日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫伝票データ.入力日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is発注日付Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.発注日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set発注日付Null()
            Me(Me.tableT入庫出庫伝票データ.発注日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入日付Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.仕入日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入日付Null()
            Me(Me.tableT入庫出庫伝票データ.仕入日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入先コードNull() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.仕入先コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入先コードNull()
            Me(Me.tableT入庫出庫伝票データ.仕入先コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入担当者コードNull() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.仕入担当者コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入担当者コードNull()
            Me(Me.tableT入庫出庫伝票データ.仕入担当者コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入消費税率Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.仕入消費税率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入消費税率Null()
            Me(Me.tableT入庫出庫伝票データ.仕入消費税率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入形態Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.仕入形態Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入形態Null()
            Me(Me.tableT入庫出庫伝票データ.仕入形態Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入調整額Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.仕入調整額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入調整額Null()
            Me(Me.tableT入庫出庫伝票データ.仕入調整額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is受注日付Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.受注日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set受注日付Null()
            Me(Me.tableT入庫出庫伝票データ.受注日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is売上日付Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.売上日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set売上日付Null()
            Me(Me.tableT入庫出庫伝票データ.売上日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is取引先コードNull() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.取引先コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set取引先コードNull()
            Me(Me.tableT入庫出庫伝票データ.取引先コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is納品先コードNull() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.納品先コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set納品先コードNull()
            Me(Me.tableT入庫出庫伝票データ.納品先コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is売上担当者コードNull() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.売上担当者コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set売上担当者コードNull()
            Me(Me.tableT入庫出庫伝票データ.売上担当者コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is売上消費税率Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.売上消費税率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set売上消費税率Null()
            Me(Me.tableT入庫出庫伝票データ.売上消費税率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is売上形態Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.売上形態Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set売上形態Null()
            Me(Me.tableT入庫出庫伝票データ.売上形態Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is備考Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set備考Null()
            Me(Me.tableT入庫出庫伝票データ.備考Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is値引額Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.値引額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set値引額Null()
            Me(Me.tableT入庫出庫伝票データ.値引額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is支払予定日Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.支払予定日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set支払予定日Null()
            Me(Me.tableT入庫出庫伝票データ.支払予定日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is入金予定日Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.入金予定日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set入金予定日Null()
            Me(Me.tableT入庫出庫伝票データ.入金予定日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is入力日Null() As Boolean
            Return Me.IsNull(Me.tableT入庫出庫伝票データ.入力日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set入力日Null()
            Me(Me.tableT入庫出庫伝票データ.入力日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetT入庫出庫明細データRows() As T入庫出庫明細データRow()
            If (Me.Table.ChildRelations("FK_T入庫出庫明細データ_T入庫出庫伝票データ") Is Nothing) Then
                Return New T入庫出庫明細データRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T入庫出庫明細データ_T入庫出庫伝票データ")),T入庫出庫明細データRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T入庫出庫明細データRow
        Inherits Global.System.Data.DataRow
        
        Private tableT入庫出庫明細データ As T入庫出庫明細データDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT入庫出庫明細データ = CType(Me.Table,T入庫出庫明細データDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 伝票番号() As String
            Get
                Return CType(Me(Me.tableT入庫出庫明細データ.伝票番号Column),String)
            End Get
            Set
                Me(Me.tableT入庫出庫明細データ.伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 明細番号() As Integer
            Get
                Return CType(Me(Me.tableT入庫出庫明細データ.明細番号Column),Integer)
            End Get
            Set
                Me(Me.tableT入庫出庫明細データ.明細番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入庫商品コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫明細データ.入庫商品コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫明細データ' にある列 '入庫商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫明細データ.入庫商品コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入庫数量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫明細データ.入庫数量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫明細データ' にある列 '入庫数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫明細データ.入庫数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入庫チェック() As Boolean
            Get
                Return CType(Me(Me.tableT入庫出庫明細データ.入庫チェックColumn),Boolean)
            End Get
            Set
                Me(Me.tableT入庫出庫明細データ.入庫チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入価格() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫明細データ.仕入価格Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫明細データ' にある列 '仕入価格' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫明細データ.仕入価格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 出庫商品コード() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫明細データ.出庫商品コードColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫明細データ' にある列 '出庫商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫明細データ.出庫商品コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 出庫数量() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫明細データ.出庫数量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫明細データ' にある列 '出庫数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫明細データ.出庫数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 出庫チェック() As Boolean
            Get
                Return CType(Me(Me.tableT入庫出庫明細データ.出庫チェックColumn),Boolean)
            End Get
            Set
                Me(Me.tableT入庫出庫明細データ.出庫チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 販売価格() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT入庫出庫明細データ.販売価格Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T入庫出庫明細データ' にある列 '販売価格' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT入庫出庫明細データ.販売価格Column) = value
            End Set
        End Property
        
    End Class
    
End Class
