Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T会社情報DataTable
        Inherits Global.System.Data.TypedTableBase(Of T会社情報Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 会社名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会社名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 代表者氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column代表者氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 代表電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column代表電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FAX番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EメールColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEメール
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 会社ロゴColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column会社ロゴ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 角印Column() As Global.System.Data.DataColumn
            Get
                Return Me.column角印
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
        Public ReadOnly Property 請求書摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.column請求書摘要
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property メール署名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnメール署名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 全面表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column全面表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像フォルダパスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column画像フォルダパス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PDFフォルダパスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDFフォルダパス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 帳簿タイトルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column帳簿タイトル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 銀行名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 銀行支店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行支店名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座名義Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座名義
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座名義フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column口座名義フリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 仕入頭文字Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入頭文字
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 売上頭文字Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売上頭文字
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 月次繰越Column() As Global.System.Data.DataColumn
            Get
                Return Me.column月次繰越
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 年次繰越Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年次繰越
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ブラウザコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnブラウザコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ブラウザコード2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnブラウザコード2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 接続文字列Column() As Global.System.Data.DataColumn
            Get
                Return Me.column接続文字列
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OfficeバージョンColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfficeバージョン
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property プロダクトキーColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnプロダクトキー
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SSMSパスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSMSパス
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T会社情報Row
            Get
                Return CType(Me.Rows(index),T会社情報Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT会社情報Row(ByVal row As T会社情報Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT会社情報Row(ByVal 会社名 As String, ByVal 代表者氏名 As String, ByVal 郵便番号 As String, ByVal 住所１ As String, ByVal 住所２ As String, ByVal 代表電話番号 As String, ByVal FAX番号 As String, ByVal Eメール As String, ByVal 会社ロゴ As String, ByVal 角印 As String, ByVal 自 As Date, ByVal 至 As Date, ByVal 請求書摘要 As String, ByVal メール署名 As String, ByVal 全面表示 As Boolean, ByVal 画像フォルダパス As String, ByVal PDFフォルダパス As String, ByVal 帳簿タイトル As String, ByVal 銀行名 As String, ByVal 銀行支店名 As String, ByVal 口座番号 As String, ByVal 口座種別 As String, ByVal 口座名義 As String, ByVal 口座名義フリガナ As String, ByVal 仕入頭文字 As String, ByVal 売上頭文字 As String, ByVal 月次繰越 As Boolean, ByVal 年次繰越 As Boolean, ByVal ブラウザコード As String, ByVal ブラウザコード2 As String, ByVal 接続文字列 As String, ByVal Officeバージョン As String, ByVal プロダクトキー As String, ByVal SSMSパス As String) As T会社情報Row
            Dim rowT会社情報Row As T会社情報Row = CType(Me.NewRow,T会社情報Row)
            Dim columnValuesArray() As Object = New Object() {会社名, 代表者氏名, 郵便番号, 住所１, 住所２, 代表電話番号, FAX番号, Eメール, 会社ロゴ, 角印, 自, 至, 請求書摘要, メール署名, 全面表示, 画像フォルダパス, PDFフォルダパス, 帳簿タイトル, 銀行名, 銀行支店名, 口座番号, 口座種別, 口座名義, 口座名義フリガナ, 仕入頭文字, 売上頭文字, 月次繰越, 年次繰越, ブラウザコード, ブラウザコード2, 接続文字列, Officeバージョン, プロダクトキー, SSMSパス}
            rowT会社情報Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT会社情報Row)
            Return rowT会社情報Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy会社名(ByVal 会社名 As String) As T会社情報Row
            Return CType(Me.Rows.Find(New Object() {会社名}),T会社情報Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T会社情報DataTable = CType(MyBase.Clone,T会社情報DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T会社情報DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column会社名 = MyBase.Columns("会社名")
            Me.column代表者氏名 = MyBase.Columns("代表者氏名")
            Me.column郵便番号 = MyBase.Columns("郵便番号")
            Me.column住所１ = MyBase.Columns("住所１")
            Me.column住所２ = MyBase.Columns("住所２")
            Me.column代表電話番号 = MyBase.Columns("代表電話番号")
            Me.columnFAX番号 = MyBase.Columns("FAX番号")
            Me.columnEメール = MyBase.Columns("Eメール")
            Me.column会社ロゴ = MyBase.Columns("会社ロゴ")
            Me.column角印 = MyBase.Columns("角印")
            Me.column自 = MyBase.Columns("自")
            Me.column至 = MyBase.Columns("至")
            Me.column請求書摘要 = MyBase.Columns("請求書摘要")
            Me.columnメール署名 = MyBase.Columns("メール署名")
            Me.column全面表示 = MyBase.Columns("全面表示")
            Me.column画像フォルダパス = MyBase.Columns("画像フォルダパス")
            Me.columnPDFフォルダパス = MyBase.Columns("PDFフォルダパス")
            Me.column帳簿タイトル = MyBase.Columns("帳簿タイトル")
            Me.column銀行名 = MyBase.Columns("銀行名")
            Me.column銀行支店名 = MyBase.Columns("銀行支店名")
            Me.column口座番号 = MyBase.Columns("口座番号")
            Me.column口座種別 = MyBase.Columns("口座種別")
            Me.column口座名義 = MyBase.Columns("口座名義")
            Me.column口座名義フリガナ = MyBase.Columns("口座名義フリガナ")
            Me.column仕入頭文字 = MyBase.Columns("仕入頭文字")
            Me.column売上頭文字 = MyBase.Columns("売上頭文字")
            Me.column月次繰越 = MyBase.Columns("月次繰越")
            Me.column年次繰越 = MyBase.Columns("年次繰越")
            Me.columnブラウザコード = MyBase.Columns("ブラウザコード")
            Me.columnブラウザコード2 = MyBase.Columns("ブラウザコード2")
            Me.column接続文字列 = MyBase.Columns("接続文字列")
            Me.columnOfficeバージョン = MyBase.Columns("Officeバージョン")
            Me.columnプロダクトキー = MyBase.Columns("プロダクトキー")
            Me.columnSSMSパス = MyBase.Columns("SSMSパス")
        End Sub
        
    End Class
    
End Class
