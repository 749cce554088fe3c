' Declares the fields of a Windows Forms form for a trading-partner master: record navigation and
' edit buttons, date and time text boxes, a tab page for bank and branch lookup, billing buttons
' and calendars, and a set of typed-dataset data components. Most data sources come as a
' BindingSource paired with a TableAdapter from the typed dataset's TableAdapters namespace. A few
' BindingSources have no adapter field of their own. All controls and components are declared
' WithEvents so handler methods can subscribe to them through Handles clauses.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 取引先マスター
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that assigning a new instance to any of these fields detaches the
    ''' Handles-clause handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents 現在時刻TextBox As System.Windows.Forms.TextBox
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents 本日曜日TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 本日日付TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 印刷Button As System.Windows.Forms.Button
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents 削除Button As System.Windows.Forms.Button
    Friend WithEvents 検索Button As System.Windows.Forms.Button
    Friend WithEvents 変更Button As System.Windows.Forms.Button
    Friend WithEvents 新規登録Button As System.Windows.Forms.Button
    Friend WithEvents クリアButton As System.Windows.Forms.Button
    Friend WithEvents 最後へButton As System.Windows.Forms.Button
    Friend WithEvents 次へButton As System.Windows.Forms.Button
    Friend WithEvents 前へButton As System.Windows.Forms.Button
    Friend WithEvents 最初へButton As System.Windows.Forms.Button
    Friend WithEvents メニューButton As System.Windows.Forms.Button
    ''' <summary>
    ''' This is the only typed-dataset instance declared on the form, and every TableAdapter field
    ''' below is typed from its TableAdapters namespace.
    ''' </summary>
    Friend WithEvents __VisualBasic汎用売上帳_SQLDataSet As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet
    Friend WithEvents Q取引先マスターBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q取引先マスターTableAdapter As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q取引先マスターTableAdapter
    ''' <summary>
    ''' In the standard typed-dataset design, a TableAdapterManager saves changes for several tables
    ''' through one UpdateAll call, ordering inserts, updates and deletes by the dataset's relations
    ''' so that parent rows exist before child rows.
    ''' </summary>
    Friend WithEvents TableAdapterManager As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Q取引先マスターコンボBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q取引先マスターコンボTableAdapter As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q取引先マスターコンボTableAdapter
    Friend WithEvents T取引先マスターBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T取引先マスターTableAdapter As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T取引先マスターTableAdapter
    Friend WithEvents Q取引先コード件数BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q取引先コード件数TableAdapter As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q取引先コード件数TableAdapter
    Friend WithEvents Q取引先コード最終BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q取引先コード最終TableAdapter As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q取引先コード最終TableAdapter
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update controls such
    ''' as the time and date text boxes without marshalling.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents QGINKOUBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QGINKOUTableAdapter As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.QGINKOUTableAdapter
    Friend WithEvents QSITENBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QSITENTableAdapter As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.QSITENTableAdapter
    Friend WithEvents Q支店抽出BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q支店抽出TableAdapter As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q支店抽出TableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents 銀行コードToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents 銀行コードToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents 銀行名ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents 銀行名ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    ''' <summary>
    ''' These BindingSources, like T締日BindingSource1 further down, have no TableAdapter field of
    ''' their own, so whatever they show depends on the DataSource and DataMember they are given.
    ''' </summary>
    Friend WithEvents Q取引先コード件数BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Q取引先コード最終BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents 取引先マスターTabControl As System.Windows.Forms.TabControl
    Friend WithEvents 銀行TabPage As System.Windows.Forms.TabPage
    Friend WithEvents ダミーLabel As System.Windows.Forms.Label
    Friend WithEvents 銀行支店一覧LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents 戻るButton2 As System.Windows.Forms.Button
    Friend WithEvents 銀行支店コード代入用TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 銀行支店コードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 銀行支店名TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 銀行コードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 銀行名TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GINKOUコンボボックスDataGridView and 支店抽出DataGridView sit beside QGINKOU and Q支店抽出 adapters, and
    ''' the binding sources assigned to them decide which rows they list.
    ''' </summary>
    Friend WithEvents GINKOUコンボボックスDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 支店抽出DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 支店抽出ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents 支店コードToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents 支店コードToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents 支店抽出ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 支店名ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents 銀行支店コード代入用ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents 住所２TextBox As TextBox
    Friend WithEvents 電話番号TextBox As TextBox
    Friend WithEvents ファックスTextBox As TextBox
    Friend WithEvents ＥメールTextBox As TextBox
    Friend WithEvents ＵＲＬTextBox As TextBox
    Friend WithEvents 担当部署TextBox As TextBox
    Friend WithEvents 担当者TextBox As TextBox
    Friend WithEvents 担当者電話番号TextBox As TextBox
    Friend WithEvents 口座番号TextBox As TextBox
    Friend WithEvents 口座名義TextBox As TextBox
    Friend WithEvents 銀行支店コード代入用TextBox As TextBox
    Friend WithEvents メール署名TextBox As TextBox
    Friend WithEvents 検索Button2 As Button
    Friend WithEvents Q担当者マスターコンボBindingSource As BindingSource
    Friend WithEvents Q担当者マスターコンボTableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q担当者マスターコンボTableAdapter
    Friend WithEvents T担当者マスターBindingSource As BindingSource
    Friend WithEvents T担当者マスターTableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.T担当者マスターTableAdapter
    Friend WithEvents T締日BindingSource As BindingSource
    Friend WithEvents T締日TableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.T締日TableAdapter
    Friend WithEvents T入庫出庫伝票データBindingSource As BindingSource
    Friend WithEvents T入庫出庫伝票データTableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.T入庫出庫伝票データTableAdapter
    Friend WithEvents T締日BindingSource1 As BindingSource
    Friend WithEvents T入金日BindingSource As BindingSource
    Friend WithEvents T入金日TableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.T入金日TableAdapter
    Friend WithEvents 請求書Button As Button
    Friend WithEvents 繰越Button As Button
    Friend WithEvents 領収書Button As Button
    Friend WithEvents MonthCalendar1 As MonthCalendar
    Friend WithEvents MonthCalendar2 As MonthCalendar
    Friend WithEvents 請求一覧表LinkLabel As LinkLabel
    Friend WithEvents 請求書GroupBox As GroupBox
    ''' <summary>
    ''' A BindingNavigator's add, delete, move and position items all act on the single
    ''' BindingSource assigned to its BindingSource property. The count label shows that source's
    ''' row count, and the position box shows its one-based current position, for example "3" out of
    ''' 10 rows when Position is 2.
    ''' </summary>
    Friend WithEvents 取引先BindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents IME変換 As Imecomp

    Private パス As String

    ''' <summary>
    ''' Declare statements are implicitly Shared, so timeGetTime is called on the class, not an
    ''' instance. It returns milliseconds since Windows started as a 32-bit unsigned value and wraps
    ''' to zero after 2^32 ms, which is about 49.7 days. For example, with a start of 4,294,967,000
    ''' and an end of 200, the real elapsed time is 496 ms, but plain UInteger subtraction throws
    ''' OverflowException under VB's default overflow checking.
    ''' </summary>
    Declare Function timeGetTime Lib "winmm.dll" () As UInteger

End Class
