Partial Class 仕入入庫伝票
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim 伝票番号Label As System.Windows.Forms.Label
        Dim 仕入先コードLabel As System.Windows.Forms.Label
        Dim 仕入担当者コードLabel As System.Windows.Forms.Label
        Dim 仕入消費税率Label As System.Windows.Forms.Label
        Dim 仕入形態Label As System.Windows.Forms.Label
        Dim 仕入調整額Label As System.Windows.Forms.Label
        Dim 仕入備考Label As System.Windows.Forms.Label
        Dim ＥメールLabel As System.Windows.Forms.Label
        Dim 入力日Label As System.Windows.Forms.Label
        Dim 発注日付Label As System.Windows.Forms.Label
        Dim 仕入日付Label As System.Windows.Forms.Label
        Dim 支払予定日Label As System.Windows.Forms.Label
        Dim 仕入価額Label As System.Windows.Forms.Label
        Dim 消費税額Label As System.Windows.Forms.Label
        Dim 仕入金額Label As System.Windows.Forms.Label
        Dim 支払金額Label As System.Windows.Forms.Label
        Dim 伝票番号Label1 As System.Windows.Forms.Label
        Dim 明細番号Label As System.Windows.Forms.Label
        Dim 分類コードLabel As System.Windows.Forms.Label
        Dim 商品コードLabel As System.Windows.Forms.Label
        Dim 入庫数量Label As System.Windows.Forms.Label
        Dim 仕入価格Label As System.Windows.Forms.Label
        Dim 仕入合計Label As System.Windows.Forms.Label
        Me.__VisualBasic汎用売上帳_SQLDataSet = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet()
        Me.T入庫出庫伝票データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T入庫出庫伝票データTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T入庫出庫伝票データTableAdapter()
        Me.T入庫出庫明細データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T入庫出庫明細データTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T入庫出庫明細データTableAdapter()
        Me.TableAdapterManager = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.TableAdapterManager()
        Me.Q仕入入庫伝票BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q仕入入庫伝票TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q仕入入庫伝票TableAdapter()
        Me.Q取引先マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q取引先マスターコンボTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q取引先マスターコンボTableAdapter()
        Me.Q担当者マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q担当者マスターコンボTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q担当者マスターコンボTableAdapter()
        Me.T消費税率マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T消費税率マスターTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T消費税率マスターTableAdapter()
        Me.Q分類マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q分類マスターコンボTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q分類マスターコンボTableAdapter()
        Me.Q商品抽出TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q商品抽出TableAdapter()
        Me.Q仕入入庫明細抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q仕入入庫明細抽出TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q仕入入庫明細抽出TableAdapter()
        Me.Q仕入入庫伝票合計抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q仕入入庫伝票合計抽出TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q仕入入庫伝票合計抽出TableAdapter()
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T会社情報TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T会社情報TableAdapter()
        Me.T入庫出庫伝票データBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.タブインデックス = New System.Windows.Forms.TabControl()
        Me.仕入伝票 = New System.Windows.Forms.TabPage()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar3 = New System.Windows.Forms.MonthCalendar()
        Me.伝票番号ComboBox = New System.Windows.Forms.ComboBox()
        Me.検索Button = New System.Windows.Forms.Button()
        Me.仕入先コードComboBox = New System.Windows.Forms.ComboBox()
        Me.仕入先名TextBox = New System.Windows.Forms.TextBox()
        Me.仕入担当者コードComboBox = New System.Windows.Forms.ComboBox()
        Me.仕入担当者名TextBox = New System.Windows.Forms.TextBox()
        Me.仕入消費税率ComboBox = New System.Windows.Forms.ComboBox()
        Me.仕入形態ComboBox = New System.Windows.Forms.ComboBox()
        Me.仕入調整額TextBoxダミー = New System.Windows.Forms.TextBox()
        Me.仕入調整額TextBox = New System.Windows.Forms.TextBox()
        Me.仕入備考TextBox = New System.Windows.Forms.TextBox()
        Me.ＥメールTextBox = New System.Windows.Forms.TextBox()
        Me.メール送信Button = New System.Windows.Forms.Button()
        Me.メール署名TextBox = New System.Windows.Forms.TextBox()
        Me.入力日TextBox = New System.Windows.Forms.TextBox()
        Me.発注日付TextBox = New System.Windows.Forms.TextBox()
        Me.仕入日付TextBox = New System.Windows.Forms.TextBox()
        Me.支払予定日TextBox = New System.Windows.Forms.TextBox()
        Me.仕入価額TextBox = New System.Windows.Forms.TextBox()
        Me.消費税額TextBox = New System.Windows.Forms.TextBox()
        Me.仕入金額TextBox = New System.Windows.Forms.TextBox()
        Me.支払金額TextBox = New System.Windows.Forms.TextBox()
        Me.フォルダを開くLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.電卓LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.Q仕入入庫明細抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.入庫商品コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.商品名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.分類名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.仕入価格DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入庫数量DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.仕入合計DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.仕入明細 = New System.Windows.Forms.TabPage()
        Me.伝票番号TextBox = New System.Windows.Forms.TextBox()
        Me.明細番号TextBox = New System.Windows.Forms.TextBox()
        Me.分類コードComboBox = New System.Windows.Forms.ComboBox()
        Me.分類名TextBox = New System.Windows.Forms.TextBox()
        Me.商品抽出ComboBox = New System.Windows.Forms.ComboBox()
        Me.商品名TextBox = New System.Windows.Forms.TextBox()
        Me.入庫数量ComboBox = New System.Windows.Forms.ComboBox()
        Me.仕入価格TextBoxダミー = New System.Windows.Forms.TextBox()
        Me.仕入価格TextBox = New System.Windows.Forms.TextBox()
        Me.仕入合計TextBox = New System.Windows.Forms.TextBox()
        Me.新規登録Button2 = New System.Windows.Forms.Button()
        Me.変更Button2 = New System.Windows.Forms.Button()
        Me.削除Button2 = New System.Windows.Forms.Button()
        Me.クリアButton2 = New System.Windows.Forms.Button()
        Me.T入庫出庫明細データDataGridView = New System.Windows.Forms.DataGridView()
        Me.伝票番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入庫商品コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入庫数量DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.仕入価格DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.選択行TextBox = New System.Windows.Forms.TextBox()
        伝票番号Label = New System.Windows.Forms.Label()
        仕入先コードLabel = New System.Windows.Forms.Label()
        仕入担当者コードLabel = New System.Windows.Forms.Label()
        仕入消費税率Label = New System.Windows.Forms.Label()
        仕入形態Label = New System.Windows.Forms.Label()
        仕入調整額Label = New System.Windows.Forms.Label()
        仕入備考Label = New System.Windows.Forms.Label()
        ＥメールLabel = New System.Windows.Forms.Label()
        入力日Label = New System.Windows.Forms.Label()
        発注日付Label = New System.Windows.Forms.Label()
        仕入日付Label = New System.Windows.Forms.Label()
        支払予定日Label = New System.Windows.Forms.Label()
        仕入価額Label = New System.Windows.Forms.Label()
        消費税額Label = New System.Windows.Forms.Label()
        仕入金額Label = New System.Windows.Forms.Label()
        支払金額Label = New System.Windows.Forms.Label()
        伝票番号Label1 = New System.Windows.Forms.Label()
        明細番号Label = New System.Windows.Forms.Label()
        分類コードLabel = New System.Windows.Forms.Label()
        商品コードLabel = New System.Windows.Forms.Label()
        入庫数量Label = New System.Windows.Forms.Label()
        仕入価格Label = New System.Windows.Forms.Label()
        仕入合計Label = New System.Windows.Forms.Label()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入庫出庫伝票データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入庫出庫明細データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q仕入入庫伝票BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q取引先マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q担当者マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T消費税率マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q分類マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q仕入入庫明細抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q仕入入庫伝票合計抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入庫出庫伝票データBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T入庫出庫伝票データBindingNavigator.SuspendLayout()
        Me.タブインデックス.SuspendLayout()
        Me.仕入伝票.SuspendLayout()
        CType(Me.Q仕入入庫明細抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.仕入明細.SuspendLayout()
        CType(Me.T入庫出庫明細データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '__VisualBasic汎用売上帳_SQLDataSet
        '
        Me.__VisualBasic汎用売上帳_SQLDataSet.DataSetName = "__VisualBasic汎用売上帳_SQLDataSet"
        Me.__VisualBasic汎用売上帳_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T入庫出庫伝票データBindingSource
        '
        Me.T入庫出庫伝票データBindingSource.DataMember = "T入庫出庫伝票データ"
        Me.T入庫出庫伝票データBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'T入庫出庫伝票データTableAdapter
        '
        Me.T入庫出庫伝票データTableAdapter.ClearBeforeFill = True
        '
        'T入庫出庫明細データBindingSource
        '
        Me.T入庫出庫明細データBindingSource.DataMember = "T入庫出庫明細データ"
        Me.T入庫出庫明細データBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'T入庫出庫明細データTableAdapter
        '
        Me.T入庫出庫明細データTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.GINKOUTableAdapter = Nothing
        Me.TableAdapterManager.SITENTableAdapter = Nothing
        Me.TableAdapterManager.Tテーブル名TableAdapter = Nothing
        Me.TableAdapterManager.T会社情報TableAdapter = Nothing
        Me.TableAdapterManager.T入庫出庫伝票データTableAdapter = Me.T入庫出庫伝票データTableAdapter
        Me.TableAdapterManager.T入庫出庫明細データTableAdapter = Me.T入庫出庫明細データTableAdapter
        Me.TableAdapterManager.T分類マスターTableAdapter = Nothing
        Me.TableAdapterManager.T取引先マスターTableAdapter = Nothing
        Me.TableAdapterManager.T口座種別TableAdapter = Nothing
        Me.TableAdapterManager.T商品マスターTableAdapter = Nothing
        Me.TableAdapterManager.T抽出TableAdapter = Nothing
        Me.TableAdapterManager.T担当者マスターTableAdapter = Nothing
        Me.TableAdapterManager.T掛け率マスターTableAdapter = Nothing
        Me.TableAdapterManager.T消費税率マスターTableAdapter = Nothing
        Me.TableAdapterManager.T通信文TableAdapter = Nothing
        Me.TableAdapterManager.T部署マスターTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Q仕入入庫伝票BindingSource
        '
        Me.Q仕入入庫伝票BindingSource.DataMember = "Q仕入入庫伝票"
        Me.Q仕入入庫伝票BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q仕入入庫伝票TableAdapter
        '
        Me.Q仕入入庫伝票TableAdapter.ClearBeforeFill = True
        '
        'Q取引先マスターコンボBindingSource
        '
        Me.Q取引先マスターコンボBindingSource.DataMember = "Q取引先マスターコンボ"
        Me.Q取引先マスターコンボBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q取引先マスターコンボTableAdapter
        '
        Me.Q取引先マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'Q担当者マスターコンボBindingSource
        '
        Me.Q担当者マスターコンボBindingSource.DataMember = "Q担当者マスターコンボ"
        Me.Q担当者マスターコンボBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q担当者マスターコンボTableAdapter
        '
        Me.Q担当者マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'T消費税率マスターBindingSource
        '
        Me.T消費税率マスターBindingSource.DataMember = "T消費税率マスター"
        Me.T消費税率マスターBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'T消費税率マスターTableAdapter
        '
        Me.T消費税率マスターTableAdapter.ClearBeforeFill = True
        '
        'Q分類マスターコンボBindingSource
        '
        Me.Q分類マスターコンボBindingSource.DataMember = "Q分類マスターコンボ"
        Me.Q分類マスターコンボBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q分類マスターコンボTableAdapter
        '
        Me.Q分類マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'Q商品抽出TableAdapter
        '
        Me.Q商品抽出TableAdapter.ClearBeforeFill = True
        '
        'Q仕入入庫明細抽出BindingSource
        '
        Me.Q仕入入庫明細抽出BindingSource.DataMember = "Q仕入入庫明細抽出"
        Me.Q仕入入庫明細抽出BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q仕入入庫明細抽出TableAdapter
        '
        Me.Q仕入入庫明細抽出TableAdapter.ClearBeforeFill = True
        '
        'Q仕入入庫伝票合計抽出BindingSource
        '
        Me.Q仕入入庫伝票合計抽出BindingSource.DataMember = "Q仕入入庫伝票合計抽出"
        Me.Q仕入入庫伝票合計抽出BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q仕入入庫伝票合計抽出TableAdapter
        '
        Me.Q仕入入庫伝票合計抽出TableAdapter.ClearBeforeFill = True
        '
        'T会社情報BindingSource
        '
        Me.T会社情報BindingSource.DataMember = "T会社情報"
        Me.T会社情報BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'T会社情報TableAdapter
        '
        Me.T会社情報TableAdapter.ClearBeforeFill = True
        '
        'T入庫出庫伝票データBindingNavigator
        '
        Me.T入庫出庫伝票データBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T入庫出庫伝票データBindingNavigator.BindingSource = Me.T入庫出庫伝票データBindingSource
        Me.T入庫出庫伝票データBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T入庫出庫伝票データBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T入庫出庫伝票データBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.T入庫出庫伝票データBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.T入庫出庫伝票データBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T入庫出庫伝票データBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T入庫出庫伝票データBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T入庫出庫伝票データBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T入庫出庫伝票データBindingNavigator.Name = "T入庫出庫伝票データBindingNavigator"
        Me.T入庫出庫伝票データBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T入庫出庫伝票データBindingNavigator.Size = New System.Drawing.Size(1264, 27)
        Me.T入庫出庫伝票データBindingNavigator.TabIndex = 0
        Me.T入庫出庫伝票データBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "削除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        '保存Button
        '
        Me.保存Button.ForeColor = System.Drawing.Color.Blue
        Me.保存Button.Location = New System.Drawing.Point(1080, 32)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(80, 27)
        Me.保存Button.TabIndex = 1
        Me.保存Button.Text = "保存"
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.ForeColor = System.Drawing.Color.Blue
        Me.印刷Button.Location = New System.Drawing.Point(1166, 32)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(80, 27)
        Me.印刷Button.TabIndex = 2
        Me.印刷Button.Text = "印刷"
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        'タブインデックス
        '
        Me.タブインデックス.Controls.Add(Me.仕入伝票)
        Me.タブインデックス.Controls.Add(Me.仕入明細)
        Me.タブインデックス.Location = New System.Drawing.Point(12, 65)
        Me.タブインデックス.Name = "タブインデックス"
        Me.タブインデックス.SelectedIndex = 0
        Me.タブインデックス.Size = New System.Drawing.Size(1240, 720)
        Me.タブインデックス.TabIndex = 3
        '
        '仕入伝票
        '
        Me.仕入伝票.Controls.Add(Me.MonthCalendar1)
        Me.仕入伝票.Controls.Add(Me.MonthCalendar2)
        Me.仕入伝票.Controls.Add(Me.MonthCalendar3)
        Me.仕入伝票.Controls.Add(伝票番号Label)
        Me.仕入伝票.Controls.Add(Me.伝票番号ComboBox)
        Me.仕入伝票.Controls.Add(Me.検索Button)
        Me.仕入伝票.Controls.Add(仕入先コードLabel)
        Me.仕入伝票.Controls.Add(Me.仕入先コードComboBox)
        Me.仕入伝票.Controls.Add(Me.仕入先名TextBox)
        Me.仕入伝票.Controls.Add(仕入担当者コードLabel)
        Me.仕入伝票.Controls.Add(Me.仕入担当者コードComboBox)
        Me.仕入伝票.Controls.Add(Me.仕入担当者名TextBox)
        Me.仕入伝票.Controls.Add(仕入消費税率Label)
        Me.仕入伝票.Controls.Add(Me.仕入消費税率ComboBox)
        Me.仕入伝票.Controls.Add(仕入形態Label)
        Me.仕入伝票.Controls.Add(Me.仕入形態ComboBox)
        Me.仕入伝票.Controls.Add(仕入調整額Label)
        Me.仕入伝票.Controls.Add(Me.仕入調整額TextBoxダミー)
        Me.仕入伝票.Controls.Add(Me.仕入調整額TextBox)
        Me.仕入伝票.Controls.Add(仕入備考Label)
        Me.仕入伝票.Controls.Add(Me.仕入備考TextBox)
        Me.仕入伝票.Controls.Add(ＥメールLabel)
        Me.仕入伝票.Controls.Add(Me.ＥメールTextBox)
        Me.仕入伝票.Controls.Add(Me.メール送信Button)
        Me.仕入伝票.Controls.Add(Me.メール署名TextBox)
        Me.仕入伝票.Controls.Add(入力日Label)
        Me.仕入伝票.Controls.Add(Me.入力日TextBox)
        Me.仕入伝票.Controls.Add(発注日付Label)
        Me.仕入伝票.Controls.Add(Me.発注日付TextBox)
        Me.仕入伝票.Controls.Add(仕入日付Label)
        Me.仕入伝票.Controls.Add(Me.仕入日付TextBox)
        Me.仕入伝票.Controls.Add(支払予定日Label)
        Me.仕入伝票.Controls.Add(Me.支払予定日TextBox)
        Me.仕入伝票.Controls.Add(仕入価額Label)
        Me.仕入伝票.Controls.Add(Me.仕入価額TextBox)
        Me.仕入伝票.Controls.Add(消費税額Label)
        Me.仕入伝票.Controls.Add(Me.消費税額TextBox)
        Me.仕入伝票.Controls.Add(仕入金額Label)
        Me.仕入伝票.Controls.Add(Me.仕入金額TextBox)
        Me.仕入伝票.Controls.Add(支払金額Label)
        Me.仕入伝票.Controls.Add(Me.支払金額TextBox)
        Me.仕入伝票.Controls.Add(Me.フォルダを開くLinkLabel)
        Me.仕入伝票.Controls.Add(Me.電卓LinkLabel)
        Me.仕入伝票.Controls.Add(Me.Q仕入入庫明細抽出DataGridView)
        Me.仕入伝票.Controls.Add(Me.開くButton)
        Me.仕入伝票.Location = New System.Drawing.Point(4, 25)
        Me.仕入伝票.Name = "仕入伝票"
        Me.仕入伝票.Size = New System.Drawing.Size(1232, 691)
        Me.仕入伝票.TabIndex = 0
        Me.仕入伝票.Text = "仕入伝票"
        Me.仕入伝票.UseVisualStyleBackColor = True
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(790, 49)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 100
        Me.MonthCalendar1.Visible = False
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.Location = New System.Drawing.Point(790, 81)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.TabIndex = 101
        Me.MonthCalendar2.Visible = False
        '
        'MonthCalendar3
        '
        Me.MonthCalendar3.Location = New System.Drawing.Point(790, 113)
        Me.MonthCalendar3.Name = "MonthCalendar3"
        Me.MonthCalendar3.TabIndex = 102
        Me.MonthCalendar3.Visible = False
        '
        '伝票番号Label
        '
        伝票番号Label.AutoSize = True
        伝票番号Label.ForeColor = System.Drawing.Color.Blue
        伝票番号Label.Location = New System.Drawing.Point(20, 20)
        伝票番号Label.Name = "伝票番号Label"
        伝票番号Label.Text = "伝票番号:"
        '
        '伝票番号ComboBox
        '
        Me.伝票番号ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "伝票番号", True))
        Me.伝票番号ComboBox.DataSource = Me.Q仕入入庫伝票BindingSource
        Me.伝票番号ComboBox.DisplayMember = "伝票番号"
        Me.伝票番号ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.伝票番号ComboBox.DropDownWidth = 350
        Me.伝票番号ComboBox.FormattingEnabled = True
        Me.伝票番号ComboBox.Location = New System.Drawing.Point(130, 17)
        Me.伝票番号ComboBox.MaxDropDownItems = 32
        Me.伝票番号ComboBox.Name = "伝票番号ComboBox"
        Me.伝票番号ComboBox.Size = New System.Drawing.Size(150, 23)
        Me.伝票番号ComboBox.TabIndex = 1
        '
        '検索Button
        '
        Me.検索Button.ForeColor = System.Drawing.Color.Blue
        Me.検索Button.Location = New System.Drawing.Point(290, 15)
        Me.検索Button.Name = "検索Button"
        Me.検索Button.Size = New System.Drawing.Size(80, 27)
        Me.検索Button.TabIndex = 2
        Me.検索Button.Text = "検索"
        Me.検索Button.UseVisualStyleBackColor = True
        '
        '仕入先コードLabel
        '
        仕入先コードLabel.AutoSize = True
        仕入先コードLabel.ForeColor = System.Drawing.Color.Blue
        仕入先コードLabel.Location = New System.Drawing.Point(20, 52)
        仕入先コードLabel.Name = "仕入先コードLabel"
        仕入先コードLabel.Text = "仕入先コード:"
        '
        '仕入先コードComboBox
        '
        Me.仕入先コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "仕入先コード", True))
        Me.仕入先コードComboBox.DataSource = Me.Q取引先マスターコンボBindingSource
        Me.仕入先コードComboBox.DisplayMember = "取引先コード"
        Me.仕入先コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.仕入先コードComboBox.DropDownWidth = 350
        Me.仕入先コードComboBox.FormattingEnabled = True
        Me.仕入先コードComboBox.Location = New System.Drawing.Point(130, 49)
        Me.仕入先コードComboBox.MaxDropDownItems = 32
        Me.仕入先コードComboBox.Name = "仕入先コードComboBox"
        Me.仕入先コードComboBox.Size = New System.Drawing.Size(100, 23)
        Me.仕入先コードComboBox.TabIndex = 3
        '
        '仕入先名TextBox
        '
        Me.仕入先名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q取引先マスターコンボBindingSource, "取引先名", True))
        Me.仕入先名TextBox.Location = New System.Drawing.Point(236, 49)
        Me.仕入先名TextBox.Name = "仕入先名TextBox"
        Me.仕入先名TextBox.ReadOnly = True
        Me.仕入先名TextBox.Size = New System.Drawing.Size(300, 22)
        Me.仕入先名TextBox.TabIndex = 4
        '
        '仕入担当者コードLabel
        '
        仕入担当者コードLabel.AutoSize = True
        仕入担当者コードLabel.ForeColor = System.Drawing.Color.Blue
        仕入担当者コードLabel.Location = New System.Drawing.Point(20, 84)
        仕入担当者コードLabel.Name = "仕入担当者コードLabel"
        仕入担当者コードLabel.Text = "仕入担当者:"
        '
        '仕入担当者コードComboBox
        '
        Me.仕入担当者コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "仕入担当者コード", True))
        Me.仕入担当者コードComboBox.DataSource = Me.Q担当者マスターコンボBindingSource
        Me.仕入担当者コードComboBox.DisplayMember = "担当者コード"
        Me.仕入担当者コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.仕入担当者コードComboBox.DropDownWidth = 350
        Me.仕入担当者コードComboBox.FormattingEnabled = True
        Me.仕入担当者コードComboBox.Location = New System.Drawing.Point(130, 81)
        Me.仕入担当者コードComboBox.MaxDropDownItems = 32
        Me.仕入担当者コードComboBox.Name = "仕入担当者コードComboBox"
        Me.仕入担当者コードComboBox.Size = New System.Drawing.Size(100, 23)
        Me.仕入担当者コードComboBox.TabIndex = 5
        '
        '仕入担当者名TextBox
        '
        Me.仕入担当者名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q担当者マスターコンボBindingSource, "担当者名", True))
        Me.仕入担当者名TextBox.Location = New System.Drawing.Point(236, 81)
        Me.仕入担当者名TextBox.Name = "仕入担当者名TextBox"
        Me.仕入担当者名TextBox.ReadOnly = True
        Me.仕入担当者名TextBox.Size = New System.Drawing.Size(200, 22)
        Me.仕入担当者名TextBox.TabIndex = 6
        '
        '仕入消費税率Label
        '
        仕入消費税率Label.AutoSize = True
        仕入消費税率Label.ForeColor = System.Drawing.Color.Blue
        仕入消費税率Label.Location = New System.Drawing.Point(20, 116)
        仕入消費税率Label.Name = "仕入消費税率Label"
        仕入消費税率Label.Text = "消費税率:"
        '
        '仕入消費税率ComboBox
        '
        Me.仕入消費税率ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "仕入消費税率", True))
        Me.仕入消費税率ComboBox.DataSource = Me.T消費税率マスターBindingSource
        Me.仕入消費税率ComboBox.DisplayMember = "消費税率"
        Me.仕入消費税率ComboBox.FormattingEnabled = True
        Me.仕入消費税率ComboBox.Location = New System.Drawing.Point(130, 113)
        Me.仕入消費税率ComboBox.Name = "仕入消費税率ComboBox"
        Me.仕入消費税率ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.仕入消費税率ComboBox.TabIndex = 7
        '
        '仕入形態Label
        '
        仕入形態Label.AutoSize = True
        仕入形態Label.ForeColor = System.Drawing.Color.Blue
        仕入形態Label.Location = New System.Drawing.Point(20, 148)
        仕入形態Label.Name = "仕入形態Label"
        仕入形態Label.Text = "仕入形態:"
        '
        '仕入形態ComboBox
        '
        Me.仕入形態ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "仕入形態", True))
        Me.仕入形態ComboBox.FormattingEnabled = True
        Me.仕入形態ComboBox.Location = New System.Drawing.Point(130, 145)
        Me.仕入形態ComboBox.Name = "仕入形態ComboBox"
        Me.仕入形態ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.仕入形態ComboBox.TabIndex = 8
        '
        '仕入調整額Label
        '
        仕入調整額Label.AutoSize = True
        仕入調整額Label.ForeColor = System.Drawing.Color.Blue
        仕入調整額Label.Location = New System.Drawing.Point(20, 180)
        仕入調整額Label.Name = "仕入調整額Label"
        仕入調整額Label.Text = "仕入調整額:"
        '
        '仕入調整額TextBoxダミー
        '
        Me.仕入調整額TextBoxダミー.Location = New System.Drawing.Point(130, 177)
        Me.仕入調整額TextBoxダミー.Name = "仕入調整額TextBoxダミー"
        Me.仕入調整額TextBoxダミー.Size = New System.Drawing.Size(100, 22)
        Me.仕入調整額TextBoxダミー.TabIndex = 9
        Me.仕入調整額TextBoxダミー.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '仕入調整額TextBox
        '
        Me.仕入調整額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "仕入調整額", True))
        Me.仕入調整額TextBox.Location = New System.Drawing.Point(236, 177)
        Me.仕入調整額TextBox.Name = "仕入調整額TextBox"
        Me.仕入調整額TextBox.ReadOnly = True
        Me.仕入調整額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.仕入調整額TextBox.TabIndex = 10
        Me.仕入調整額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '仕入備考Label
        '
        仕入備考Label.AutoSize = True
        仕入備考Label.ForeColor = System.Drawing.Color.Blue
        仕入備考Label.Location = New System.Drawing.Point(20, 212)
        仕入備考Label.Name = "仕入備考Label"
        仕入備考Label.Text = "備考:"
        '
        '仕入備考TextBox
        '
        Me.仕入備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "備考", True))
        Me.仕入備考TextBox.Location = New System.Drawing.Point(130, 209)
        Me.仕入備考TextBox.Name = "仕入備考TextBox"
        Me.仕入備考TextBox.Size = New System.Drawing.Size(406, 22)
        Me.仕入備考TextBox.TabIndex = 11
        '
        'ＥメールLabel
        '
        ＥメールLabel.AutoSize = True
        ＥメールLabel.ForeColor = System.Drawing.Color.Blue
        ＥメールLabel.Location = New System.Drawing.Point(20, 244)
        ＥメールLabel.Name = "ＥメールLabel"
        ＥメールLabel.Text = "Ｅメール:"
        '
        'ＥメールTextBox
        '
        Me.ＥメールTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q取引先マスターコンボBindingSource, "Ｅメール", True))
        Me.ＥメールTextBox.Location = New System.Drawing.Point(130, 241)
        Me.ＥメールTextBox.Name = "ＥメールTextBox"
        Me.ＥメールTextBox.ReadOnly = True
        Me.ＥメールTextBox.Size = New System.Drawing.Size(300, 22)
        Me.ＥメールTextBox.TabIndex = 12
        '
        'メール送信Button
        '
        Me.メール送信Button.ForeColor = System.Drawing.Color.Blue
        Me.メール送信Button.Location = New System.Drawing.Point(436, 238)
        Me.メール送信Button.Name = "メール送信Button"
        Me.メール送信Button.Size = New System.Drawing.Size(100, 27)
        Me.メール送信Button.TabIndex = 13
        Me.メール送信Button.Text = "メール送信"
        Me.メール送信Button.UseVisualStyleBackColor = True
        '
        'メール署名TextBox
        '
        Me.メール署名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "メール署名", True))
        Me.メール署名TextBox.Enabled = False
        Me.メール署名TextBox.Location = New System.Drawing.Point(130, 270)
        Me.メール署名TextBox.Multiline = True
        Me.メール署名TextBox.Name = "メール署名TextBox"
        Me.メール署名TextBox.Size = New System.Drawing.Size(406, 50)
        Me.メール署名TextBox.TabIndex = 14
        '
        '入力日Label
        '
        入力日Label.AutoSize = True
        入力日Label.ForeColor = System.Drawing.Color.Blue
        入力日Label.Location = New System.Drawing.Point(580, 20)
        入力日Label.Name = "入力日Label"
        入力日Label.Text = "入力日:"
        '
        '入力日TextBox
        '
        Me.入力日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "入力日", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "yyyy/MM/dd"))
        Me.入力日TextBox.Location = New System.Drawing.Point(680, 17)
        Me.入力日TextBox.Name = "入力日TextBox"
        Me.入力日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.入力日TextBox.TabIndex = 15
        '
        '発注日付Label
        '
        発注日付Label.AutoSize = True
        発注日付Label.ForeColor = System.Drawing.Color.Blue
        発注日付Label.Location = New System.Drawing.Point(580, 52)
        発注日付Label.Name = "発注日付Label"
        発注日付Label.Text = "発注日付:"
        '
        '発注日付TextBox
        '
        Me.発注日付TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "発注日付", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "yyyy/MM/dd"))
        Me.発注日付TextBox.Location = New System.Drawing.Point(680, 49)
        Me.発注日付TextBox.Name = "発注日付TextBox"
        Me.発注日付TextBox.Size = New System.Drawing.Size(100, 22)
        Me.発注日付TextBox.TabIndex = 16
        '
        '仕入日付Label
        '
        仕入日付Label.AutoSize = True
        仕入日付Label.ForeColor = System.Drawing.Color.Blue
        仕入日付Label.Location = New System.Drawing.Point(580, 84)
        仕入日付Label.Name = "仕入日付Label"
        仕入日付Label.Text = "仕入日付:"
        '
        '仕入日付TextBox
        '
        Me.仕入日付TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "仕入日付", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "yyyy/MM/dd"))
        Me.仕入日付TextBox.Location = New System.Drawing.Point(680, 81)
        Me.仕入日付TextBox.Name = "仕入日付TextBox"
        Me.仕入日付TextBox.Size = New System.Drawing.Size(100, 22)
        Me.仕入日付TextBox.TabIndex = 17
        '
        '支払予定日Label
        '
        支払予定日Label.AutoSize = True
        支払予定日Label.ForeColor = System.Drawing.Color.Blue
        支払予定日Label.Location = New System.Drawing.Point(580, 116)
        支払予定日Label.Name = "支払予定日Label"
        支払予定日Label.Text = "支払予定日:"
        '
        '支払予定日TextBox
        '
        Me.支払予定日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "支払予定日", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "yyyy/MM/dd"))
        Me.支払予定日TextBox.Location = New System.Drawing.Point(680, 113)
        Me.支払予定日TextBox.Name = "支払予定日TextBox"
        Me.支払予定日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.支払予定日TextBox.TabIndex = 18
        '
        '仕入価額Label
        '
        仕入価額Label.AutoSize = True
        仕入価額Label.ForeColor = System.Drawing.Color.Blue
        仕入価額Label.Location = New System.Drawing.Point(580, 148)
        仕入価額Label.Name = "仕入価額Label"
        仕入価額Label.Text = "仕入価額:"
        '
        '仕入価額TextBox
        '
        Me.仕入価額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q仕入入庫伝票合計抽出BindingSource, "仕入価額", True))
        Me.仕入価額TextBox.Location = New System.Drawing.Point(680, 145)
        Me.仕入価額TextBox.Name = "仕入価額TextBox"
        Me.仕入価額TextBox.ReadOnly = True
        Me.仕入価額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.仕入価額TextBox.TabIndex = 19
        Me.仕入価額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費税額Label
        '
        消費税額Label.AutoSize = True
        消費税額Label.ForeColor = System.Drawing.Color.Blue
        消費税額Label.Location = New System.Drawing.Point(580, 180)
        消費税額Label.Name = "消費税額Label"
        消費税額Label.Text = "消費税額:"
        '
        '消費税額TextBox
        '
        Me.消費税額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q仕入入庫伝票合計抽出BindingSource, "消費税額", True))
        Me.消費税額TextBox.Location = New System.Drawing.Point(680, 177)
        Me.消費税額TextBox.Name = "消費税額TextBox"
        Me.消費税額TextBox.ReadOnly = True
        Me.消費税額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.消費税額TextBox.TabIndex = 20
        Me.消費税額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '仕入金額Label
        '
        仕入金額Label.AutoSize = True
        仕入金額Label.ForeColor = System.Drawing.Color.Blue
        仕入金額Label.Location = New System.Drawing.Point(580, 212)
        仕入金額Label.Name = "仕入金額Label"
        仕入金額Label.Text = "仕入金額:"
        '
        '仕入金額TextBox
        '
        Me.仕入金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q仕入入庫伝票合計抽出BindingSource, "仕入金額", True))
        Me.仕入金額TextBox.Location = New System.Drawing.Point(680, 209)
        Me.仕入金額TextBox.Name = "仕入金額TextBox"
        Me.仕入金額TextBox.ReadOnly = True
        Me.仕入金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.仕入金額TextBox.TabIndex = 21
        Me.仕入金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '支払金額Label
        '
        支払金額Label.AutoSize = True
        支払金額Label.ForeColor = System.Drawing.Color.Blue
        支払金額Label.Location = New System.Drawing.Point(580, 244)
        支払金額Label.Name = "支払金額Label"
        支払金額Label.Text = "支払金額:"
        '
        '支払金額TextBox
        '
        Me.支払金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q仕入入庫伝票合計抽出BindingSource, "支払金額", True))
        Me.支払金額TextBox.Location = New System.Drawing.Point(680, 241)
        Me.支払金額TextBox.Name = "支払金額TextBox"
        Me.支払金額TextBox.ReadOnly = True
        Me.支払金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.支払金額TextBox.TabIndex = 22
        Me.支払金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'フォルダを開くLinkLabel
        '
        Me.フォルダを開くLinkLabel.AutoSize = True
        Me.フォルダを開くLinkLabel.Location = New System.Drawing.Point(1100, 20)
        Me.フォルダを開くLinkLabel.Name = "フォルダを開くLinkLabel"
        Me.フォルダを開くLinkLabel.TabIndex = 23
        Me.フォルダを開くLinkLabel.TabStop = True
        Me.フォルダを開くLinkLabel.Text = "フォルダを開く"
        '
        '電卓LinkLabel
        '
        Me.電卓LinkLabel.AutoSize = True
        Me.電卓LinkLabel.Location = New System.Drawing.Point(1100, 45)
        Me.電卓LinkLabel.Name = "電卓LinkLabel"
        Me.電卓LinkLabel.TabIndex = 24
        Me.電卓LinkLabel.TabStop = True
        Me.電卓LinkLabel.Text = "電卓"
        '
        'Q仕入入庫明細抽出DataGridView
        '
        Me.Q仕入入庫明細抽出DataGridView.AllowUserToAddRows = False
        Me.Q仕入入庫明細抽出DataGridView.AutoGenerateColumns = False
        Me.Q仕入入庫明細抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q仕入入庫明細抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.入庫商品コードDataGridViewTextBoxColumn, Me.商品名DataGridViewTextBoxColumn, Me.分類名DataGridViewTextBoxColumn, Me.仕入価格DataGridViewTextBoxColumn, Me.入庫数量DataGridViewTextBoxColumn, Me.仕入合計DataGridViewTextBoxColumn, Me.明細番号DataGridViewTextBoxColumn})
        Me.Q仕入入庫明細抽出DataGridView.DataSource = Me.Q仕入入庫明細抽出BindingSource
        Me.Q仕入入庫明細抽出DataGridView.Location = New System.Drawing.Point(20, 330)
        Me.Q仕入入庫明細抽出DataGridView.Name = "Q仕入入庫明細抽出DataGridView"
        Me.Q仕入入庫明細抽出DataGridView.ReadOnly = True
        Me.Q仕入入庫明細抽出DataGridView.RowHeadersWidth = 30
        Me.Q仕入入庫明細抽出DataGridView.RowTemplate.Height = 24
        Me.Q仕入入庫明細抽出DataGridView.Size = New System.Drawing.Size(1190, 310)
        Me.Q仕入入庫明細抽出DataGridView.TabIndex = 25
        '
        '入庫商品コードDataGridViewTextBoxColumn
        '
        Me.入庫商品コードDataGridViewTextBoxColumn.DataPropertyName = "入庫商品コード"
        Me.入庫商品コードDataGridViewTextBoxColumn.HeaderText = "商品コード"
        Me.入庫商品コードDataGridViewTextBoxColumn.Name = "入庫商品コードDataGridViewTextBoxColumn"
        Me.入庫商品コードDataGridViewTextBoxColumn.ReadOnly = True
        '
        '商品名DataGridViewTextBoxColumn
        '
        Me.商品名DataGridViewTextBoxColumn.DataPropertyName = "商品名"
        Me.商品名DataGridViewTextBoxColumn.HeaderText = "商品名"
        Me.商品名DataGridViewTextBoxColumn.Name = "商品名DataGridViewTextBoxColumn"
        Me.商品名DataGridViewTextBoxColumn.ReadOnly = True
        Me.商品名DataGridViewTextBoxColumn.Width = 300
        '
        '分類名DataGridViewTextBoxColumn
        '
        Me.分類名DataGridViewTextBoxColumn.DataPropertyName = "分類名"
        Me.分類名DataGridViewTextBoxColumn.HeaderText = "分類名"
        Me.分類名DataGridViewTextBoxColumn.Name = "分類名DataGridViewTextBoxColumn"
        Me.分類名DataGridViewTextBoxColumn.ReadOnly = True
        Me.分類名DataGridViewTextBoxColumn.Width = 150
        '
        '仕入価格DataGridViewTextBoxColumn
        '
        Me.仕入価格DataGridViewTextBoxColumn.DataPropertyName = "仕入価格"
        Me.仕入価格DataGridViewTextBoxColumn.HeaderText = "仕入価格"
        Me.仕入価格DataGridViewTextBoxColumn.Name = "仕入価格DataGridViewTextBoxColumn"
        Me.仕入価格DataGridViewTextBoxColumn.ReadOnly = True
        '
        '入庫数量DataGridViewTextBoxColumn
        '
        Me.入庫数量DataGridViewTextBoxColumn.DataPropertyName = "入庫数量"
        Me.入庫数量DataGridViewTextBoxColumn.HeaderText = "数量"
        Me.入庫数量DataGridViewTextBoxColumn.Name = "入庫数量DataGridViewTextBoxColumn"
        Me.入庫数量DataGridViewTextBoxColumn.ReadOnly = True
        Me.入庫数量DataGridViewTextBoxColumn.Width = 60
        '
        '仕入合計DataGridViewTextBoxColumn
        '
        Me.仕入合計DataGridViewTextBoxColumn.DataPropertyName = "仕入合計"
        Me.仕入合計DataGridViewTextBoxColumn.HeaderText = "仕入合計"
        Me.仕入合計DataGridViewTextBoxColumn.Name = "仕入合計DataGridViewTextBoxColumn"
        Me.仕入合計DataGridViewTextBoxColumn.ReadOnly = True
        '
        '明細番号DataGridViewTextBoxColumn
        '
        Me.明細番号DataGridViewTextBoxColumn.DataPropertyName = "明細番号"
        Me.明細番号DataGridViewTextBoxColumn.HeaderText = "明細番号"
        Me.明細番号DataGridViewTextBoxColumn.Name = "明細番号DataGridViewTextBoxColumn"
        Me.明細番号DataGridViewTextBoxColumn.ReadOnly = True
        Me.明細番号DataGridViewTextBoxColumn.Visible = False
        '
        '開くButton
        '
        Me.開くButton.ForeColor = System.Drawing.Color.Blue
        Me.開くButton.Location = New System.Drawing.Point(20, 648)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(80, 27)
        Me.開くButton.TabIndex = 26
        Me.開くButton.Text = "開く"
        Me.開くButton.UseVisualStyleBackColor = True
        '
        '仕入明細
        '
        Me.仕入明細.Controls.Add(伝票番号Label1)
        Me.仕入明細.Controls.Add(Me.伝票番号TextBox)
        Me.仕入明細.Controls.Add(明細番号Label)
        Me.仕入明細.Controls.Add(Me.明細番号TextBox)
        Me.仕入明細.Controls.Add(分類コードLabel)
        Me.仕入明細.Controls.Add(Me.分類コードComboBox)
        Me.仕入明細.Controls.Add(Me.分類名TextBox)
        Me.仕入明細.Controls.Add(商品コードLabel)
        Me.仕入明細.Controls.Add(Me.商品抽出ComboBox)
        Me.仕入明細.Controls.Add(Me.商品名TextBox)
        Me.仕入明細.Controls.Add(入庫数量Label)
        Me.仕入明細.Controls.Add(Me.入庫数量ComboBox)
        Me.仕入明細.Controls.Add(仕入価格Label)
        Me.仕入明細.Controls.Add(Me.仕入価格TextBoxダミー)
        Me.仕入明細.Controls.Add(Me.仕入価格TextBox)
        Me.仕入明細.Controls.Add(仕入合計Label)
        Me.仕入明細.Controls.Add(Me.仕入合計TextBox)
        Me.仕入明細.Controls.Add(Me.新規登録Button2)
        Me.仕入明細.Controls.Add(Me.変更Button2)
        Me.仕入明細.Controls.Add(Me.削除Button2)
        Me.仕入明細.Controls.Add(Me.クリアButton2)
        Me.仕入明細.Controls.Add(Me.T入庫出庫明細データDataGridView)
        Me.仕入明細.Controls.Add(Me.選択行TextBox)
        Me.仕入明細.Location = New System.Drawing.Point(4, 25)
        Me.仕入明細.Name = "仕入明細"
        Me.仕入明細.Size = New System.Drawing.Size(1232, 691)
        Me.仕入明細.TabIndex = 1
        Me.仕入明細.Text = "仕入明細"
        Me.仕入明細.UseVisualStyleBackColor = True
        '
        '伝票番号Label1
        '
        伝票番号Label1.AutoSize = True
        伝票番号Label1.ForeColor = System.Drawing.Color.Blue
        伝票番号Label1.Location = New System.Drawing.Point(20, 20)
        伝票番号Label1.Name = "伝票番号Label1"
        伝票番号Label1.Text = "伝票番号:"
        '
        '伝票番号TextBox
        '
        Me.伝票番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫明細データBindingSource, "伝票番号", True))
        Me.伝票番号TextBox.Location = New System.Drawing.Point(130, 17)
        Me.伝票番号TextBox.Name = "伝票番号TextBox"
        Me.伝票番号TextBox.ReadOnly = True
        Me.伝票番号TextBox.Size = New System.Drawing.Size(150, 22)
        Me.伝票番号TextBox.TabIndex = 0
        '
        '明細番号Label
        '
        明細番号Label.AutoSize = True
        明細番号Label.ForeColor = System.Drawing.Color.Blue
        明細番号Label.Location = New System.Drawing.Point(300, 20)
        明細番号Label.Name = "明細番号Label"
        明細番号Label.Text = "明細番号:"
        '
        '明細番号TextBox
        '
        Me.明細番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫明細データBindingSource, "明細番号", True))
        Me.明細番号TextBox.Location = New System.Drawing.Point(380, 17)
        Me.明細番号TextBox.Name = "明細番号TextBox"
        Me.明細番号TextBox.ReadOnly = True
        Me.明細番号TextBox.Size = New System.Drawing.Size(80, 22)
        Me.明細番号TextBox.TabIndex = 1
        '
        '分類コードLabel
        '
        分類コードLabel.AutoSize = True
        分類コードLabel.ForeColor = System.Drawing.Color.Blue
        分類コードLabel.Location = New System.Drawing.Point(20, 52)
        分類コードLabel.Name = "分類コードLabel"
        分類コードLabel.Text = "分類コード:"
        '
        '分類コードComboBox
        '
        Me.分類コードComboBox.DataSource = Me.Q分類マスターコンボBindingSource
        Me.分類コードComboBox.DisplayMember = "分類コード"
        Me.分類コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.分類コードComboBox.DropDownWidth = 350
        Me.分類コードComboBox.FormattingEnabled = True
        Me.分類コードComboBox.Location = New System.Drawing.Point(130, 49)
        Me.分類コードComboBox.MaxDropDownItems = 32
        Me.分類コードComboBox.Name = "分類コードComboBox"
        Me.分類コードComboBox.Size = New System.Drawing.Size(100, 23)
        Me.分類コードComboBox.TabIndex = 2
        '
        '分類名TextBox
        '
        Me.分類名TextBox.Location = New System.Drawing.Point(236, 49)
        Me.分類名TextBox.Name = "分類名TextBox"
        Me.分類名TextBox.ReadOnly = True
        Me.分類名TextBox.Size = New System.Drawing.Size(200, 22)
        Me.分類名TextBox.TabIndex = 3
        '
        '商品コードLabel
        '
        商品コードLabel.AutoSize = True
        商品コードLabel.ForeColor = System.Drawing.Color.Blue
        商品コードLabel.Location = New System.Drawing.Point(20, 84)
        商品コードLabel.Name = "商品コードLabel"
        商品コードLabel.Text = "商品コード:"
        '
        '商品抽出ComboBox
        '
        Me.商品抽出ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫明細データBindingSource, "入庫商品コード", True))
        Me.商品抽出ComboBox.DisplayMember = "商品コード"
        Me.商品抽出ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.商品抽出ComboBox.DropDownWidth = 350
        Me.商品抽出ComboBox.FormattingEnabled = True
        Me.商品抽出ComboBox.Location = New System.Drawing.Point(130, 81)
        Me.商品抽出ComboBox.MaxDropDownItems = 32
        Me.商品抽出ComboBox.Name = "商品抽出ComboBox"
        Me.商品抽出ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.商品抽出ComboBox.TabIndex = 4
        '
        '商品名TextBox
        '
        Me.商品名TextBox.Location = New System.Drawing.Point(236, 81)
        Me.商品名TextBox.Name = "商品名TextBox"
        Me.商品名TextBox.ReadOnly = True
        Me.商品名TextBox.Size = New System.Drawing.Size(300, 22)
        Me.商品名TextBox.TabIndex = 5
        '
        '入庫数量Label
        '
        入庫数量Label.AutoSize = True
        入庫数量Label.ForeColor = System.Drawing.Color.Blue
        入庫数量Label.Location = New System.Drawing.Point(20, 116)
        入庫数量Label.Name = "入庫数量Label"
        入庫数量Label.Text = "入庫数量:"
        '
        '入庫数量ComboBox
        '
        Me.入庫数量ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫明細データBindingSource, "入庫数量", True))
        Me.入庫数量ComboBox.FormattingEnabled = True
        Me.入庫数量ComboBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.入庫数量ComboBox.Location = New System.Drawing.Point(130, 113)
        Me.入庫数量ComboBox.Name = "入庫数量ComboBox"
        Me.入庫数量ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.入庫数量ComboBox.TabIndex = 6
        '
        '仕入価格Label
        '
        仕入価格Label.AutoSize = True
        仕入価格Label.ForeColor = System.Drawing.Color.Blue
        仕入価格Label.Location = New System.Drawing.Point(20, 148)
        仕入価格Label.Name = "仕入価格Label"
        仕入価格Label.Text = "仕入価格:"
        '
        '仕入価格TextBoxダミー
        '
        Me.仕入価格TextBoxダミー.Location = New System.Drawing.Point(130, 145)
        Me.仕入価格TextBoxダミー.Name = "仕入価格TextBoxダミー"
        Me.仕入価格TextBoxダミー.Size = New System.Drawing.Size(100, 22)
        Me.仕入価格TextBoxダミー.TabIndex = 7
        Me.仕入価格TextBoxダミー.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '仕入価格TextBox
        '
        Me.仕入価格TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫明細データBindingSource, "仕入価格", True))
        Me.仕入価格TextBox.Location = New System.Drawing.Point(236, 145)
        Me.仕入価格TextBox.Name = "仕入価格TextBox"
        Me.仕入価格TextBox.ReadOnly = True
        Me.仕入価格TextBox.Size = New System.Drawing.Size(100, 22)
        Me.仕入価格TextBox.TabIndex = 8
        Me.仕入価格TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '仕入合計Label
        '
        仕入合計Label.AutoSize = True
        仕入合計Label.ForeColor = System.Drawing.Color.Blue
        仕入合計Label.Location = New System.Drawing.Point(20, 180)
        仕入合計Label.Name = "仕入合計Label"
        仕入合計Label.Text = "仕入合計:"
        '
        '仕入合計TextBox
        '
        Me.仕入合計TextBox.Location = New System.Drawing.Point(130, 177)
        Me.仕入合計TextBox.Name = "仕入合計TextBox"
        Me.仕入合計TextBox.ReadOnly = True
        Me.仕入合計TextBox.Size = New System.Drawing.Size(100, 22)
        Me.仕入合計TextBox.TabIndex = 9
        Me.仕入合計TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '新規登録Button2
        '
        Me.新規登録Button2.ForeColor = System.Drawing.Color.Blue
        Me.新規登録Button2.Location = New System.Drawing.Point(130, 215)
        Me.新規登録Button2.Name = "新規登録Button2"
        Me.新規登録Button2.Size = New System.Drawing.Size(90, 27)
        Me.新規登録Button2.TabIndex = 10
        Me.新規登録Button2.Text = "新規登録"
        Me.新規登録Button2.UseVisualStyleBackColor = True
        '
        '変更Button2
        '
        Me.変更Button2.ForeColor = System.Drawing.Color.Blue
        Me.変更Button2.Location = New System.Drawing.Point(226, 215)
        Me.変更Button2.Name = "変更Button2"
        Me.変更Button2.Size = New System.Drawing.Size(90, 27)
        Me.変更Button2.TabIndex = 11
        Me.変更Button2.Text = "変更"
        Me.変更Button2.UseVisualStyleBackColor = True
        '
        '削除Button2
        '
        Me.削除Button2.ForeColor = System.Drawing.Color.Blue
        Me.削除Button2.Location = New System.Drawing.Point(322, 215)
        Me.削除Button2.Name = "削除Button2"
        Me.削除Button2.Size = New System.Drawing.Size(90, 27)
        Me.削除Button2.TabIndex = 12
        Me.削除Button2.Text = "削除"
        Me.削除Button2.UseVisualStyleBackColor = True
        '
        'クリアButton2
        '
        Me.クリアButton2.ForeColor = System.Drawing.Color.Blue
        Me.クリアButton2.Location = New System.Drawing.Point(418, 215)
        Me.クリアButton2.Name = "クリアButton2"
        Me.クリアButton2.Size = New System.Drawing.Size(90, 27)
        Me.クリアButton2.TabIndex = 13
        Me.クリアButton2.Text = "クリア"
        Me.クリアButton2.UseVisualStyleBackColor = True
        '
        'T入庫出庫明細データDataGridView
        '
        Me.T入庫出庫明細データDataGridView.AllowUserToAddRows = False
        Me.T入庫出庫明細データDataGridView.AutoGenerateColumns = False
        Me.T入庫出庫明細データDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T入庫出庫明細データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.伝票番号DataGridViewTextBoxColumn1, Me.明細番号DataGridViewTextBoxColumn1, Me.入庫商品コードDataGridViewTextBoxColumn1, Me.入庫数量DataGridViewTextBoxColumn1, Me.仕入価格DataGridViewTextBoxColumn1})
        Me.T入庫出庫明細データDataGridView.DataSource = Me.T入庫出庫明細データBindingSource
        Me.T入庫出庫明細データDataGridView.Location = New System.Drawing.Point(20, 260)
        Me.T入庫出庫明細データDataGridView.Name = "T入庫出庫明細データDataGridView"
        Me.T入庫出庫明細データDataGridView.ReadOnly = True
        Me.T入庫出庫明細データDataGridView.RowHeadersWidth = 30
        Me.T入庫出庫明細データDataGridView.RowTemplate.Height = 24
        Me.T入庫出庫明細データDataGridView.Size = New System.Drawing.Size(1190, 380)
        Me.T入庫出庫明細データDataGridView.TabIndex = 14
        '
        '伝票番号DataGridViewTextBoxColumn1
        '
        Me.伝票番号DataGridViewTextBoxColumn1.DataPropertyName = "伝票番号"
        Me.伝票番号DataGridViewTextBoxColumn1.HeaderText = "伝票番号"
        Me.伝票番号DataGridViewTextBoxColumn1.Name = "伝票番号DataGridViewTextBoxColumn1"
        Me.伝票番号DataGridViewTextBoxColumn1.ReadOnly = True
        '
        '明細番号DataGridViewTextBoxColumn1
        '
        Me.明細番号DataGridViewTextBoxColumn1.DataPropertyName = "明細番号"
        Me.明細番号DataGridViewTextBoxColumn1.HeaderText = "明細番号"
        Me.明細番号DataGridViewTextBoxColumn1.Name = "明細番号DataGridViewTextBoxColumn1"
        Me.明細番号DataGridViewTextBoxColumn1.ReadOnly = True
        '
        '入庫商品コードDataGridViewTextBoxColumn1
        '
        Me.入庫商品コードDataGridViewTextBoxColumn1.DataPropertyName = "入庫商品コード"
        Me.入庫商品コードDataGridViewTextBoxColumn1.HeaderText = "商品コード"
        Me.入庫商品コードDataGridViewTextBoxColumn1.Name = "入庫商品コードDataGridViewTextBoxColumn1"
        Me.入庫商品コードDataGridViewTextBoxColumn1.ReadOnly = True
        '
        '入庫数量DataGridViewTextBoxColumn1
        '
        Me.入庫数量DataGridViewTextBoxColumn1.DataPropertyName = "入庫数量"
        Me.入庫数量DataGridViewTextBoxColumn1.HeaderText = "入庫数量"
        Me.入庫数量DataGridViewTextBoxColumn1.Name = "入庫数量DataGridViewTextBoxColumn1"
        Me.入庫数量DataGridViewTextBoxColumn1.ReadOnly = True
        '
        '仕入価格DataGridViewTextBoxColumn1
        '
        Me.仕入価格DataGridViewTextBoxColumn1.DataPropertyName = "仕入価格"
        Me.仕入価格DataGridViewTextBoxColumn1.HeaderText = "仕入価格"
        Me.仕入価格DataGridViewTextBoxColumn1.Name = "仕入価格DataGridViewTextBoxColumn1"
        Me.仕入価格DataGridViewTextBoxColumn1.ReadOnly = True
        '
        '選択行TextBox
        '
        Me.選択行TextBox.Location = New System.Drawing.Point(20, 648)
        Me.選択行TextBox.Name = "選択行TextBox"
        Me.選択行TextBox.Size = New System.Drawing.Size(94, 22)
        Me.選択行TextBox.TabIndex = 15
        Me.選択行TextBox.Visible = False
        '
        '仕入入庫伝票
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 800)
        Me.Controls.Add(Me.タブインデックス)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.T入庫出庫伝票データBindingNavigator)
        Me.Name = "仕入入庫伝票"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "仕入入庫伝票"
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入庫出庫伝票データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入庫出庫明細データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q仕入入庫伝票BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q取引先マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q担当者マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T消費税率マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q分類マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q仕入入庫明細抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q仕入入庫伝票合計抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入庫出庫伝票データBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T入庫出庫伝票データBindingNavigator.ResumeLayout(False)
        Me.T入庫出庫伝票データBindingNavigator.PerformLayout()
        Me.タブインデックス.ResumeLayout(False)
        Me.仕入伝票.ResumeLayout(False)
        Me.仕入伝票.PerformLayout()
        CType(Me.Q仕入入庫明細抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.仕入明細.ResumeLayout(False)
        Me.仕入明細.PerformLayout()
        CType(Me.T入庫出庫明細データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
