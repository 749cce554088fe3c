Partial Public Class 取引先マスター
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim 入力日Label As System.Windows.Forms.Label
        Dim 次月繰越Label As System.Windows.Forms.Label
        Dim 今回入金額Label As System.Windows.Forms.Label
        Dim 調整額Label As System.Windows.Forms.Label
        Dim 今回売掛額Label As System.Windows.Forms.Label
        Dim 消費税額Label As System.Windows.Forms.Label
        Dim 今回売上額Label As System.Windows.Forms.Label
        Dim 前回締日残高Label As System.Windows.Forms.Label
        Dim 今回締日最初Label As System.Windows.Forms.Label
        Dim 今回締日最終Label As System.Windows.Forms.Label
        Dim 前回締日Label As System.Windows.Forms.Label
        Dim 入金日Label As System.Windows.Forms.Label
        Dim 締日Label As System.Windows.Forms.Label
        Dim 担当者コードLabel As System.Windows.Forms.Label
        Dim 件数Label As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim 取引先コードLabel As System.Windows.Forms.Label
        Dim 取引先名Label As System.Windows.Forms.Label
        Dim フリガナLabel As System.Windows.Forms.Label
        Dim 郵便番号Label As System.Windows.Forms.Label
        Dim 住所１Label As System.Windows.Forms.Label
        Dim 住所２Label As System.Windows.Forms.Label
        Dim 電話番号Label As System.Windows.Forms.Label
        Dim ファックスLabel As System.Windows.Forms.Label
        Dim ＥメールLabel As System.Windows.Forms.Label
        Dim ＵＲＬLabel As System.Windows.Forms.Label
        Dim 担当部署Label As System.Windows.Forms.Label
        Dim 担当者Label As System.Windows.Forms.Label
        Dim 担当者電話番号Label As System.Windows.Forms.Label
        Dim 摘要Label As System.Windows.Forms.Label
        Dim 銀行コードLabel As System.Windows.Forms.Label
        Dim 支店コードLabel As System.Windows.Forms.Label
        Dim 預金種別Label As System.Windows.Forms.Label
        Dim 口座番号Label As System.Windows.Forms.Label
        Dim 口座名義Label As System.Windows.Forms.Label
        Dim メール署名Label As System.Windows.Forms.Label
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(取引先マスター))
        Me.T取引先マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic汎用売上帳_SQLDataSet = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet()
        Me.Q取引先マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.現在時刻TextBox = New System.Windows.Forms.TextBox()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.本日曜日TextBox = New System.Windows.Forms.TextBox()
        Me.本日日付TextBox = New System.Windows.Forms.TextBox()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.削除Button = New System.Windows.Forms.Button()
        Me.検索Button = New System.Windows.Forms.Button()
        Me.変更Button = New System.Windows.Forms.Button()
        Me.新規登録Button = New System.Windows.Forms.Button()
        Me.クリアButton = New System.Windows.Forms.Button()
        Me.最後へButton = New System.Windows.Forms.Button()
        Me.次へButton = New System.Windows.Forms.Button()
        Me.前へButton = New System.Windows.Forms.Button()
        Me.最初へButton = New System.Windows.Forms.Button()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.Q取引先コード件数BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q取引先コード最終BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q取引先マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q取引先マスターTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q取引先マスターTableAdapter()
        Me.TableAdapterManager = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.TableAdapterManager()
        Me.Q取引先マスターコンボTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q取引先マスターコンボTableAdapter()
        Me.T取引先マスターTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T取引先マスターTableAdapter()
        Me.QGINKOUBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q支店抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q取引先コード件数BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q取引先コード件数TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q取引先コード件数TableAdapter()
        Me.Q取引先コード最終BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q取引先コード最終TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q取引先コード最終TableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.QGINKOUTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.QGINKOUTableAdapter()
        Me.QSITENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QSITENTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.QSITENTableAdapter()
        Me.Q支店抽出TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q支店抽出TableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.銀行コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.銀行コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.銀行名ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.銀行名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.取引先マスターTabControl = New System.Windows.Forms.TabControl()
        Me.取引先TabPage = New System.Windows.Forms.TabPage()
        Me.請求一覧表LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.次月繰越TextBox = New System.Windows.Forms.TextBox()
        Me.今回入金額TextBox = New System.Windows.Forms.TextBox()
        Me.調整額TextBox = New System.Windows.Forms.TextBox()
        Me.今回売掛額TextBox = New System.Windows.Forms.TextBox()
        Me.消費税TextBox = New System.Windows.Forms.TextBox()
        Me.今回売上額TextBox = New System.Windows.Forms.TextBox()
        Me.前回締日残高TextBox = New System.Windows.Forms.TextBox()
        Me.今回締日最終TextBox = New System.Windows.Forms.TextBox()
        Me.今回締日最初TextBox = New System.Windows.Forms.TextBox()
        Me.前回締日TextBox = New System.Windows.Forms.TextBox()
        Me.入金日ComboBox = New System.Windows.Forms.ComboBox()
        Me.T入金日BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.締日ComboBox = New System.Windows.Forms.ComboBox()
        Me.T締日BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.担当者名TextBox = New System.Windows.Forms.TextBox()
        Me.Q担当者マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.担当者コードComboBox = New System.Windows.Forms.ComboBox()
        Me.敬称ComboBox = New System.Windows.Forms.ComboBox()
        Me.支店名代入用TextBox = New System.Windows.Forms.TextBox()
        Me.支店名TextBox = New System.Windows.Forms.TextBox()
        Me.MAPButton = New System.Windows.Forms.Button()
        Me.URLButton = New System.Windows.Forms.Button()
        Me.摘要TextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.メール送信Button = New System.Windows.Forms.Button()
        Me.銀行名TextBox = New System.Windows.Forms.TextBox()
        Me.支店コードComboBox = New System.Windows.Forms.ComboBox()
        Me.銀行コードComboBox = New System.Windows.Forms.ComboBox()
        Me.GoogleButton = New System.Windows.Forms.Button()
        Me.預金種別ComboBox = New System.Windows.Forms.ComboBox()
        Me.取引先コードComboBox = New System.Windows.Forms.ComboBox()
        Me.取引先コード件数TextBox2 = New System.Windows.Forms.TextBox()
        Me.商品コード件数TextBox = New System.Windows.Forms.TextBox()
        Me.最終コードTextBox = New System.Windows.Forms.TextBox()
        Me.取引先名TextBox = New System.Windows.Forms.TextBox()
        Me.フリガナTextBox = New System.Windows.Forms.TextBox()
        Me.郵便番号TextBox = New System.Windows.Forms.TextBox()
        Me.住所１TextBox = New System.Windows.Forms.TextBox()
        Me.住所２TextBox = New System.Windows.Forms.TextBox()
        Me.電話番号TextBox = New System.Windows.Forms.TextBox()
        Me.ファックスTextBox = New System.Windows.Forms.TextBox()
        Me.ＥメールTextBox = New System.Windows.Forms.TextBox()
        Me.ＵＲＬTextBox = New System.Windows.Forms.TextBox()
        Me.担当部署TextBox = New System.Windows.Forms.TextBox()
        Me.担当者TextBox = New System.Windows.Forms.TextBox()
        Me.担当者電話番号TextBox = New System.Windows.Forms.TextBox()
        Me.口座番号TextBox = New System.Windows.Forms.TextBox()
        Me.口座名義TextBox = New System.Windows.Forms.TextBox()
        Me.銀行支店コード代入用TextBox = New System.Windows.Forms.TextBox()
        Me.メール署名TextBox = New System.Windows.Forms.TextBox()
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.請求書GroupBox = New System.Windows.Forms.GroupBox()
        Me.請求書Button = New System.Windows.Forms.Button()
        Me.領収書Button = New System.Windows.Forms.Button()
        Me.繰越Button = New System.Windows.Forms.Button()
        Me.今回入金日TextBox = New System.Windows.Forms.TextBox()
        Me.銀行TabPage = New System.Windows.Forms.TabPage()
        Me.インポートButton = New System.Windows.Forms.Button()
        Me.一括削除Button = New System.Windows.Forms.Button()
        Me.支店抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.支店コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.支店コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.支店抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.支店名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.銀行支店コード代入用ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.銀行支店一覧LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.戻るButton2 = New System.Windows.Forms.Button()
        Me.銀行支店コード代入用TextBox2 = New System.Windows.Forms.TextBox()
        Me.銀行支店コードTextBox = New System.Windows.Forms.TextBox()
        Me.銀行支店名TextBox2 = New System.Windows.Forms.TextBox()
        Me.銀行コードTextBox = New System.Windows.Forms.TextBox()
        Me.銀行名TextBox2 = New System.Windows.Forms.TextBox()
        Me.GINKOUコンボボックスDataGridView = New System.Windows.Forms.DataGridView()
        Me.銀行コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行名カナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.支店コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行コード_支店コード = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.検索Button2 = New System.Windows.Forms.Button()
        Me.ダミーLabel = New System.Windows.Forms.Label()
        Me.入力日TextBox = New System.Windows.Forms.TextBox()
        Me.QSITENBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.一覧表Button = New System.Windows.Forms.Button()
        Me.T会社情報TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T会社情報TableAdapter()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Q取引先コード既使用BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q取引先コード既使用TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q取引先コード既使用TableAdapter()
        Me.Q担当者マスターコンボTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q担当者マスターコンボTableAdapter()
        Me.T担当者マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T担当者マスターTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T担当者マスターTableAdapter()
        Me.T締日BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T締日TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T締日TableAdapter()
        Me.T入庫出庫伝票データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T入庫出庫伝票データTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T入庫出庫伝票データTableAdapter()
        Me.T入金日TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T入金日TableAdapter()
        Me.取引先BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        入力日Label = New System.Windows.Forms.Label()
        次月繰越Label = New System.Windows.Forms.Label()
        今回入金額Label = New System.Windows.Forms.Label()
        調整額Label = New System.Windows.Forms.Label()
        今回売掛額Label = New System.Windows.Forms.Label()
        消費税額Label = New System.Windows.Forms.Label()
        今回売上額Label = New System.Windows.Forms.Label()
        前回締日残高Label = New System.Windows.Forms.Label()
        今回締日最初Label = New System.Windows.Forms.Label()
        今回締日最終Label = New System.Windows.Forms.Label()
        前回締日Label = New System.Windows.Forms.Label()
        入金日Label = New System.Windows.Forms.Label()
        締日Label = New System.Windows.Forms.Label()
        担当者コードLabel = New System.Windows.Forms.Label()
        件数Label = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        取引先コードLabel = New System.Windows.Forms.Label()
        取引先名Label = New System.Windows.Forms.Label()
        フリガナLabel = New System.Windows.Forms.Label()
        郵便番号Label = New System.Windows.Forms.Label()
        住所１Label = New System.Windows.Forms.Label()
        住所２Label = New System.Windows.Forms.Label()
        電話番号Label = New System.Windows.Forms.Label()
        ファックスLabel = New System.Windows.Forms.Label()
        ＥメールLabel = New System.Windows.Forms.Label()
        ＵＲＬLabel = New System.Windows.Forms.Label()
        担当部署Label = New System.Windows.Forms.Label()
        担当者Label = New System.Windows.Forms.Label()
        担当者電話番号Label = New System.Windows.Forms.Label()
        摘要Label = New System.Windows.Forms.Label()
        銀行コードLabel = New System.Windows.Forms.Label()
        支店コードLabel = New System.Windows.Forms.Label()
        預金種別Label = New System.Windows.Forms.Label()
        口座番号Label = New System.Windows.Forms.Label()
        口座名義Label = New System.Windows.Forms.Label()
        メール署名Label = New System.Windows.Forms.Label()
        CType(Me.T取引先マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q取引先マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q取引先コード件数BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q取引先コード最終BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q取引先マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QGINKOUBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q支店抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q取引先コード件数BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q取引先コード最終BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QSITENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.取引先マスターTabControl.SuspendLayout()
        Me.取引先TabPage.SuspendLayout()
        CType(Me.T入金日BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T締日BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q担当者マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.請求書GroupBox.SuspendLayout()
        Me.銀行TabPage.SuspendLayout()
        Me.支店抽出ToolStrip.SuspendLayout()
        CType(Me.GINKOUコンボボックスDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.支店抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QSITENBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q取引先コード既使用BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T担当者マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T締日BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入庫出庫伝票データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.取引先BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.取引先BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '入力日Label
        '
        入力日Label.AutoSize = True
        入力日Label.ForeColor = System.Drawing.Color.Blue
        入力日Label.Location = New System.Drawing.Point(1021, 808)
        入力日Label.Name = "入力日Label"
        入力日Label.Size = New System.Drawing.Size(55, 15)
        入力日Label.TabIndex = 3
        入力日Label.Text = "入力日:"
        '
        '次月繰越Label
        '
        次月繰越Label.AutoSize = True
        次月繰越Label.ForeColor = System.Drawing.Color.Blue
        次月繰越Label.Location = New System.Drawing.Point(744, 590)
        次月繰越Label.Name = "次月繰越Label"
        次月繰越Label.Size = New System.Drawing.Size(70, 15)
        次月繰越Label.TabIndex = 1297
        次月繰越Label.Text = "次月繰越:"
        '
        '今回入金額Label
        '
        今回入金額Label.AutoSize = True
        今回入金額Label.ForeColor = System.Drawing.Color.Blue
        今回入金額Label.Location = New System.Drawing.Point(744, 562)
        今回入金額Label.Name = "今回入金額Label"
        今回入金額Label.Size = New System.Drawing.Size(85, 15)
        今回入金額Label.TabIndex = 1296
        今回入金額Label.Text = "今回入金額:"
        '
        '調整額Label
        '
        調整額Label.AutoSize = True
        調整額Label.ForeColor = System.Drawing.Color.Blue
        調整額Label.Location = New System.Drawing.Point(744, 534)
        調整額Label.Name = "調整額Label"
        調整額Label.Size = New System.Drawing.Size(55, 15)
        調整額Label.TabIndex = 1295
        調整額Label.Text = "調整額:"
        '
        '今回売掛額Label
        '
        今回売掛額Label.AutoSize = True
        今回売掛額Label.ForeColor = System.Drawing.Color.Blue
        今回売掛額Label.Location = New System.Drawing.Point(744, 506)
        今回売掛額Label.Name = "今回売掛額Label"
        今回売掛額Label.Size = New System.Drawing.Size(85, 15)
        今回売掛額Label.TabIndex = 1294
        今回売掛額Label.Text = "今回売掛額:"
        '
        '消費税額Label
        '
        消費税額Label.AutoSize = True
        消費税額Label.ForeColor = System.Drawing.Color.Blue
        消費税額Label.Location = New System.Drawing.Point(744, 478)
        消費税額Label.Name = "消費税額Label"
        消費税額Label.Size = New System.Drawing.Size(70, 15)
        消費税額Label.TabIndex = 1293
        消費税額Label.Text = "消費税額:"
        '
        '今回売上額Label
        '
        今回売上額Label.AutoSize = True
        今回売上額Label.ForeColor = System.Drawing.Color.Blue
        今回売上額Label.Location = New System.Drawing.Point(744, 450)
        今回売上額Label.Name = "今回売上額Label"
        今回売上額Label.Size = New System.Drawing.Size(85, 15)
        今回売上額Label.TabIndex = 1292
        今回売上額Label.Text = "今回売上額:"
        '
        '前回締日残高Label
        '
        前回締日残高Label.AutoSize = True
        前回締日残高Label.ForeColor = System.Drawing.Color.Blue
        前回締日残高Label.Location = New System.Drawing.Point(744, 421)
        前回締日残高Label.Name = "前回締日残高Label"
        前回締日残高Label.Size = New System.Drawing.Size(100, 15)
        前回締日残高Label.TabIndex = 1291
        前回締日残高Label.Text = "前回締日残高:"
        '
        '今回締日最初Label
        '
        今回締日最初Label.AutoSize = True
        今回締日最初Label.ForeColor = System.Drawing.Color.Blue
        今回締日最初Label.Location = New System.Drawing.Point(115, 556)
        今回締日最初Label.Name = "今回締日最初Label"
        今回締日最初Label.Size = New System.Drawing.Size(100, 15)
        今回締日最初Label.TabIndex = 1283
        今回締日最初Label.Text = "今回締日最初:"
        '
        '今回締日最終Label
        '
        今回締日最終Label.AutoSize = True
        今回締日最終Label.ForeColor = System.Drawing.Color.Blue
        今回締日最終Label.Location = New System.Drawing.Point(114, 584)
        今回締日最終Label.Name = "今回締日最終Label"
        今回締日最終Label.Size = New System.Drawing.Size(100, 15)
        今回締日最終Label.TabIndex = 1282
        今回締日最終Label.Text = "今回締日最終:"
        '
        '前回締日Label
        '
        前回締日Label.AutoSize = True
        前回締日Label.ForeColor = System.Drawing.Color.Blue
        前回締日Label.Location = New System.Drawing.Point(144, 528)
        前回締日Label.Name = "前回締日Label"
        前回締日Label.Size = New System.Drawing.Size(70, 15)
        前回締日Label.TabIndex = 1281
        前回締日Label.Text = "前回締日:"
        '
        '入金日Label
        '
        入金日Label.AutoSize = True
        入金日Label.ForeColor = System.Drawing.Color.Blue
        入金日Label.Location = New System.Drawing.Point(159, 499)
        入金日Label.Name = "入金日Label"
        入金日Label.Size = New System.Drawing.Size(55, 15)
        入金日Label.TabIndex = 1280
        入金日Label.Text = "入金日:"
        '
        '締日Label
        '
        締日Label.AutoSize = True
        締日Label.ForeColor = System.Drawing.Color.Blue
        締日Label.Location = New System.Drawing.Point(175, 470)
        締日Label.Name = "締日Label"
        締日Label.Size = New System.Drawing.Size(40, 15)
        締日Label.TabIndex = 1279
        締日Label.Text = "締日:"
        '
        '担当者コードLabel
        '
        担当者コードLabel.AutoSize = True
        担当者コードLabel.ForeColor = System.Drawing.Color.Blue
        担当者コードLabel.Location = New System.Drawing.Point(126, 441)
        担当者コードLabel.Name = "担当者コードLabel"
        担当者コードLabel.Size = New System.Drawing.Size(88, 15)
        担当者コードLabel.TabIndex = 1271
        担当者コードLabel.Text = "担当者コード:"
        '
        '件数Label
        '
        件数Label.AutoSize = True
        件数Label.ForeColor = System.Drawing.Color.Blue
        件数Label.Location = New System.Drawing.Point(314, 76)
        件数Label.Name = "件数Label"
        件数Label.Size = New System.Drawing.Size(40, 15)
        件数Label.TabIndex = 1269
        件数Label.Text = "件数:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Blue
        Label1.Location = New System.Drawing.Point(141, 76)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(74, 15)
        Label1.TabIndex = 1252
        Label1.Text = "最終データ:"
        '
        '取引先コードLabel
        '
        取引先コードLabel.AutoSize = True
        取引先コードLabel.ForeColor = System.Drawing.Color.Blue
        取引先コードLabel.Location = New System.Drawing.Point(118, 105)
        取引先コードLabel.Name = "取引先コードLabel"
        取引先コードLabel.Size = New System.Drawing.Size(96, 15)
        取引先コードLabel.TabIndex = 1216
        取引先コードLabel.Text = "*取引先コード:"
        '
        '取引先名Label
        '
        取引先名Label.AutoSize = True
        取引先名Label.ForeColor = System.Drawing.Color.Blue
        取引先名Label.Location = New System.Drawing.Point(136, 133)
        取引先名Label.Name = "取引先名Label"
        取引先名Label.Size = New System.Drawing.Size(78, 15)
        取引先名Label.TabIndex = 1217
        取引先名Label.Text = "*取引先名:"
        '
        'フリガナLabel
        '
        フリガナLabel.AutoSize = True
        フリガナLabel.ForeColor = System.Drawing.Color.Blue
        フリガナLabel.Location = New System.Drawing.Point(161, 161)
        フリガナLabel.Name = "フリガナLabel"
        フリガナLabel.Size = New System.Drawing.Size(53, 15)
        フリガナLabel.TabIndex = 1219
        フリガナLabel.Text = "フリガナ:"
        '
        '郵便番号Label
        '
        郵便番号Label.AutoSize = True
        郵便番号Label.ForeColor = System.Drawing.Color.Blue
        郵便番号Label.Location = New System.Drawing.Point(144, 189)
        郵便番号Label.Name = "郵便番号Label"
        郵便番号Label.Size = New System.Drawing.Size(70, 15)
        郵便番号Label.TabIndex = 1221
        郵便番号Label.Text = "郵便番号:"
        '
        '住所１Label
        '
        住所１Label.AutoSize = True
        住所１Label.ForeColor = System.Drawing.Color.Blue
        住所１Label.Location = New System.Drawing.Point(164, 217)
        住所１Label.Name = "住所１Label"
        住所１Label.Size = New System.Drawing.Size(50, 15)
        住所１Label.TabIndex = 1223
        住所１Label.Text = "住所１:"
        '
        '住所２Label
        '
        住所２Label.AutoSize = True
        住所２Label.ForeColor = System.Drawing.Color.Blue
        住所２Label.Location = New System.Drawing.Point(164, 245)
        住所２Label.Name = "住所２Label"
        住所２Label.Size = New System.Drawing.Size(50, 15)
        住所２Label.TabIndex = 1225
        住所２Label.Text = "住所２:"
        '
        '電話番号Label
        '
        電話番号Label.AutoSize = True
        電話番号Label.ForeColor = System.Drawing.Color.Blue
        電話番号Label.Location = New System.Drawing.Point(144, 273)
        電話番号Label.Name = "電話番号Label"
        電話番号Label.Size = New System.Drawing.Size(70, 15)
        電話番号Label.TabIndex = 1227
        電話番号Label.Text = "電話番号:"
        '
        'ファックスLabel
        '
        ファックスLabel.AutoSize = True
        ファックスLabel.ForeColor = System.Drawing.Color.Blue
        ファックスLabel.Location = New System.Drawing.Point(155, 301)
        ファックスLabel.Name = "ファックスLabel"
        ファックスLabel.Size = New System.Drawing.Size(59, 15)
        ファックスLabel.TabIndex = 1229
        ファックスLabel.Text = "ファックス:"
        '
        'ＥメールLabel
        '
        ＥメールLabel.AutoSize = True
        ＥメールLabel.ForeColor = System.Drawing.Color.Blue
        ＥメールLabel.Location = New System.Drawing.Point(159, 329)
        ＥメールLabel.Name = "ＥメールLabel"
        ＥメールLabel.Size = New System.Drawing.Size(55, 15)
        ＥメールLabel.TabIndex = 1231
        ＥメールLabel.Text = "Ｅメール:"
        '
        'ＵＲＬLabel
        '
        ＵＲＬLabel.AutoSize = True
        ＵＲＬLabel.ForeColor = System.Drawing.Color.Blue
        ＵＲＬLabel.Location = New System.Drawing.Point(172, 357)
        ＵＲＬLabel.Name = "ＵＲＬLabel"
        ＵＲＬLabel.Size = New System.Drawing.Size(42, 15)
        ＵＲＬLabel.TabIndex = 1233
        ＵＲＬLabel.Text = "ＵＲＬ:"
        '
        '担当部署Label
        '
        担当部署Label.AutoSize = True
        担当部署Label.ForeColor = System.Drawing.Color.Blue
        担当部署Label.Location = New System.Drawing.Point(99, 385)
        担当部署Label.Name = "担当部署Label"
        担当部署Label.Size = New System.Drawing.Size(115, 15)
        担当部署Label.TabIndex = 1235
        担当部署Label.Text = "取引先担当部署:"
        '
        '担当者Label
        '
        担当者Label.AutoSize = True
        担当者Label.ForeColor = System.Drawing.Color.Blue
        担当者Label.Location = New System.Drawing.Point(383, 385)
        担当者Label.Name = "担当者Label"
        担当者Label.Size = New System.Drawing.Size(55, 15)
        担当者Label.TabIndex = 1237
        担当者Label.Text = "担当者:"
        '
        '担当者電話番号Label
        '
        担当者電話番号Label.AutoSize = True
        担当者電話番号Label.ForeColor = System.Drawing.Color.Blue
        担当者電話番号Label.Location = New System.Drawing.Point(100, 413)
        担当者電話番号Label.Name = "担当者電話番号Label"
        担当者電話番号Label.Size = New System.Drawing.Size(115, 15)
        担当者電話番号Label.TabIndex = 1239
        担当者電話番号Label.Text = "担当者電話番号:"
        '
        '摘要Label
        '
        摘要Label.AutoSize = True
        摘要Label.ForeColor = System.Drawing.Color.Blue
        摘要Label.Location = New System.Drawing.Point(703, 219)
        摘要Label.Name = "摘要Label"
        摘要Label.Size = New System.Drawing.Size(40, 15)
        摘要Label.TabIndex = 1241
        摘要Label.Text = "摘要:"
        '
        '銀行コードLabel
        '
        銀行コードLabel.AutoSize = True
        銀行コードLabel.ForeColor = System.Drawing.Color.Blue
        銀行コードLabel.Location = New System.Drawing.Point(670, 79)
        銀行コードLabel.Name = "銀行コードLabel"
        銀行コードLabel.Size = New System.Drawing.Size(73, 15)
        銀行コードLabel.TabIndex = 1243
        銀行コードLabel.Text = "銀行コード:"
        '
        '支店コードLabel
        '
        支店コードLabel.AutoSize = True
        支店コードLabel.ForeColor = System.Drawing.Color.Blue
        支店コードLabel.Location = New System.Drawing.Point(670, 107)
        支店コードLabel.Name = "支店コードLabel"
        支店コードLabel.Size = New System.Drawing.Size(73, 15)
        支店コードLabel.TabIndex = 1244
        支店コードLabel.Text = "支店コード:"
        '
        '預金種別Label
        '
        預金種別Label.AutoSize = True
        預金種別Label.ForeColor = System.Drawing.Color.Blue
        預金種別Label.Location = New System.Drawing.Point(673, 135)
        預金種別Label.Name = "預金種別Label"
        預金種別Label.Size = New System.Drawing.Size(70, 15)
        預金種別Label.TabIndex = 1245
        預金種別Label.Text = "預金種別:"
        '
        '口座番号Label
        '
        口座番号Label.AutoSize = True
        口座番号Label.ForeColor = System.Drawing.Color.Blue
        口座番号Label.Location = New System.Drawing.Point(673, 163)
        口座番号Label.Name = "口座番号Label"
        口座番号Label.Size = New System.Drawing.Size(70, 15)
        口座番号Label.TabIndex = 1246
        口座番号Label.Text = "口座番号:"
        '
        '口座名義Label
        '
        口座名義Label.AutoSize = True
        口座名義Label.ForeColor = System.Drawing.Color.Blue
        口座名義Label.Location = New System.Drawing.Point(673, 191)
        口座名義Label.Name = "口座名義Label"
        口座名義Label.Size = New System.Drawing.Size(70, 15)
        口座名義Label.TabIndex = 1248
        口座名義Label.Text = "口座名義:"
        '
        'メール署名Label
        '
        メール署名Label.ForeColor = System.Drawing.Color.Blue
        メール署名Label.Location = New System.Drawing.Point(761, 255)
        メール署名Label.Name = "メール署名Label"
        メール署名Label.Size = New System.Drawing.Size(350, 15)
        メール署名Label.TabIndex = 1264
        メール署名Label.Text = "メール署名:"
        '
        'T取引先マスターBindingSource
        '
        Me.T取引先マスターBindingSource.DataMember = "T取引先マスター"
        Me.T取引先マスターBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '__VisualBasic汎用売上帳_SQLDataSet
        '
        Me.__VisualBasic汎用売上帳_SQLDataSet.DataSetName = "__VisualBasic汎用売上帳_SQLDataSet"
        Me.__VisualBasic汎用売上帳_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Q取引先マスターコンボBindingSource
        '
        Me.Q取引先マスターコンボBindingSource.DataMember = "Q取引先マスターコンボ"
        Me.Q取引先マスターコンボBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '現在時刻TextBox
        '
        Me.現在時刻TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.現在時刻TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.現在時刻TextBox.ForeColor = System.Drawing.Color.Blue
        Me.現在時刻TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.現在時刻TextBox.Location = New System.Drawing.Point(1017, 11)
        Me.現在時刻TextBox.Name = "現在時刻TextBox"
        Me.現在時刻TextBox.Size = New System.Drawing.Size(66, 15)
        Me.現在時刻TextBox.TabIndex = 1119
        Me.現在時刻TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.現在時刻TextBox.Visible = False
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(376, 62)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(540, 22)
        Me.キャプションLabel.TabIndex = 1116
        '
        '本日曜日TextBox
        '
        Me.本日曜日TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.本日曜日TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.本日曜日TextBox.ForeColor = System.Drawing.Color.Blue
        Me.本日曜日TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.本日曜日TextBox.Location = New System.Drawing.Point(1210, 11)
        Me.本日曜日TextBox.Multiline = True
        Me.本日曜日TextBox.Name = "本日曜日TextBox"
        Me.本日曜日TextBox.Size = New System.Drawing.Size(60, 15)
        Me.本日曜日TextBox.TabIndex = 1114
        Me.本日曜日TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '本日日付TextBox
        '
        Me.本日日付TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.本日日付TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.本日日付TextBox.ForeColor = System.Drawing.Color.Blue
        Me.本日日付TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.本日日付TextBox.Location = New System.Drawing.Point(1089, 11)
        Me.本日日付TextBox.Name = "本日日付TextBox"
        Me.本日日付TextBox.Size = New System.Drawing.Size(115, 15)
        Me.本日日付TextBox.TabIndex = 1113
        Me.本日日付TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '印刷Button
        '
        Me.印刷Button.ForeColor = System.Drawing.Color.Blue
        Me.印刷Button.Location = New System.Drawing.Point(589, 29)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(90, 30)
        Me.印刷Button.TabIndex = 1105
        Me.印刷Button.Text = "印刷"
        Me.ToolTip1.SetToolTip(Me.印刷Button, "印刷")
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Blue
        Me.戻るButton.Location = New System.Drawing.Point(1165, 29)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 1110
        Me.戻るButton.Text = "戻る"
        Me.ToolTip1.SetToolTip(Me.戻るButton, "戻る")
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '削除Button
        '
        Me.削除Button.ForeColor = System.Drawing.Color.Blue
        Me.削除Button.Location = New System.Drawing.Point(397, 29)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 1103
        Me.削除Button.Text = "削除"
        Me.ToolTip1.SetToolTip(Me.削除Button, "削除")
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '検索Button
        '
        Me.検索Button.ForeColor = System.Drawing.Color.Blue
        Me.検索Button.Location = New System.Drawing.Point(493, 29)
        Me.検索Button.Name = "検索Button"
        Me.検索Button.Size = New System.Drawing.Size(90, 30)
        Me.検索Button.TabIndex = 1104
        Me.検索Button.Text = "検索"
        Me.ToolTip1.SetToolTip(Me.検索Button, "検索")
        Me.検索Button.UseVisualStyleBackColor = True
        '
        '変更Button
        '
        Me.変更Button.ForeColor = System.Drawing.Color.Blue
        Me.変更Button.Location = New System.Drawing.Point(301, 29)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(90, 30)
        Me.変更Button.TabIndex = 1102
        Me.変更Button.Text = "変更"
        Me.ToolTip1.SetToolTip(Me.変更Button, "変更")
        Me.変更Button.UseVisualStyleBackColor = True
        '
        '新規登録Button
        '
        Me.新規登録Button.ForeColor = System.Drawing.Color.Blue
        Me.新規登録Button.Location = New System.Drawing.Point(109, 29)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(90, 30)
        Me.新規登録Button.TabIndex = 1112
        Me.新規登録Button.Text = "新規登録"
        Me.ToolTip1.SetToolTip(Me.新規登録Button, "新規登録")
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        'クリアButton
        '
        Me.クリアButton.ForeColor = System.Drawing.Color.Blue
        Me.クリアButton.Location = New System.Drawing.Point(205, 29)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(90, 30)
        Me.クリアButton.TabIndex = 1101
        Me.クリアButton.Text = "クリア"
        Me.ToolTip1.SetToolTip(Me.クリアButton, "クリア")
        Me.クリアButton.UseVisualStyleBackColor = True
        '
        '最後へButton
        '
        Me.最後へButton.ForeColor = System.Drawing.Color.Blue
        Me.最後へButton.Location = New System.Drawing.Point(973, 29)
        Me.最後へButton.Name = "最後へButton"
        Me.最後へButton.Size = New System.Drawing.Size(90, 30)
        Me.最後へButton.TabIndex = 1109
        Me.最後へButton.Text = "最後へ"
        Me.ToolTip1.SetToolTip(Me.最後へButton, "最後へ")
        Me.最後へButton.UseVisualStyleBackColor = True
        '
        '次へButton
        '
        Me.次へButton.ForeColor = System.Drawing.Color.Blue
        Me.次へButton.Location = New System.Drawing.Point(877, 29)
        Me.次へButton.Name = "次へButton"
        Me.次へButton.Size = New System.Drawing.Size(90, 30)
        Me.次へButton.TabIndex = 1108
        Me.次へButton.Text = "次へ"
        Me.ToolTip1.SetToolTip(Me.次へButton, "次へ")
        Me.次へButton.UseVisualStyleBackColor = True
        '
        '前へButton
        '
        Me.前へButton.ForeColor = System.Drawing.Color.Blue
        Me.前へButton.Location = New System.Drawing.Point(781, 29)
        Me.前へButton.Name = "前へButton"
        Me.前へButton.Size = New System.Drawing.Size(90, 30)
        Me.前へButton.TabIndex = 1107
        Me.前へButton.Text = "前へ"
        Me.ToolTip1.SetToolTip(Me.前へButton, "前へ")
        Me.前へButton.UseVisualStyleBackColor = True
        '
        '最初へButton
        '
        Me.最初へButton.ForeColor = System.Drawing.Color.Blue
        Me.最初へButton.Location = New System.Drawing.Point(685, 29)
        Me.最初へButton.Name = "最初へButton"
        Me.最初へButton.Size = New System.Drawing.Size(90, 30)
        Me.最初へButton.TabIndex = 1106
        Me.最初へButton.Text = "最初へ"
        Me.ToolTip1.SetToolTip(Me.最初へButton, "最初へ")
        Me.最初へButton.UseVisualStyleBackColor = True
        '
        'メニューButton
        '
        Me.メニューButton.ForeColor = System.Drawing.Color.Blue
        Me.メニューButton.Location = New System.Drawing.Point(13, 29)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(90, 30)
        Me.メニューButton.TabIndex = 1111
        Me.メニューButton.Text = "終了"
        Me.ToolTip1.SetToolTip(Me.メニューButton, "終了")
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        'Q取引先コード件数BindingSource1
        '
        Me.Q取引先コード件数BindingSource1.DataMember = "Q取引先コード件数"
        Me.Q取引先コード件数BindingSource1.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q取引先コード最終BindingSource1
        '
        Me.Q取引先コード最終BindingSource1.DataMember = "Q取引先コード最終"
        Me.Q取引先コード最終BindingSource1.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q取引先マスターBindingSource
        '
        Me.Q取引先マスターBindingSource.DataMember = "Q取引先マスター"
        Me.Q取引先マスターBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q取引先マスターTableAdapter
        '
        Me.Q取引先マスターTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.GINKOUTableAdapter = Nothing
        Me.TableAdapterManager.SITENTableAdapter = Nothing
        Me.TableAdapterManager.Tテーブル名TableAdapter = Nothing
        Me.TableAdapterManager.T会社情報TableAdapter = Nothing
        Me.TableAdapterManager.T入庫出庫伝票データTableAdapter = Nothing
        Me.TableAdapterManager.T入庫出庫明細データTableAdapter = Nothing
        Me.TableAdapterManager.T入金日TableAdapter = Nothing
        Me.TableAdapterManager.T分類マスターTableAdapter = Nothing
        Me.TableAdapterManager.T分類抽出TableAdapter = Nothing
        Me.TableAdapterManager.T取引先マスターTableAdapter = Nothing
        Me.TableAdapterManager.T取引先期間抽出TableAdapter = Nothing
        Me.TableAdapterManager.T口座種別TableAdapter = Nothing
        Me.TableAdapterManager.T商品マスターTableAdapter = Nothing
        Me.TableAdapterManager.T抽出TableAdapter = Nothing
        Me.TableAdapterManager.T担当者マスターTableAdapter = Nothing
        Me.TableAdapterManager.T掛け率マスターTableAdapter = Nothing
        Me.TableAdapterManager.T期間抽出TableAdapter = Nothing
        Me.TableAdapterManager.T消費税率マスターTableAdapter = Nothing
        Me.TableAdapterManager.T締日TableAdapter = Nothing
        Me.TableAdapterManager.T請求書抽出TableAdapter = Nothing
        Me.TableAdapterManager.T通信文TableAdapter = Nothing
        Me.TableAdapterManager.T部署マスターTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Q取引先マスターコンボTableAdapter
        '
        Me.Q取引先マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'T取引先マスターTableAdapter
        '
        Me.T取引先マスターTableAdapter.ClearBeforeFill = True
        '
        'QGINKOUBindingSource
        '
        Me.QGINKOUBindingSource.DataMember = "QGINKOU"
        Me.QGINKOUBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q支店抽出BindingSource
        '
        Me.Q支店抽出BindingSource.DataMember = "Q支店抽出"
        Me.Q支店抽出BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q取引先コード件数BindingSource
        '
        Me.Q取引先コード件数BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        Me.Q取引先コード件数BindingSource.Position = 0
        '
        'Q取引先コード件数TableAdapter
        '
        Me.Q取引先コード件数TableAdapter.ClearBeforeFill = True
        '
        'Q取引先コード最終BindingSource
        '
        Me.Q取引先コード最終BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        Me.Q取引先コード最終BindingSource.Position = 0
        '
        'Q取引先コード最終TableAdapter
        '
        Me.Q取引先コード最終TableAdapter.ClearBeforeFill = True
        '
        'QGINKOUTableAdapter
        '
        Me.QGINKOUTableAdapter.ClearBeforeFill = True
        '
        'QSITENBindingSource
        '
        Me.QSITENBindingSource.DataMember = "QSITEN"
        Me.QSITENBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'QSITENTableAdapter
        '
        Me.QSITENTableAdapter.ClearBeforeFill = True
        '
        'Q支店抽出TableAdapter
        '
        Me.Q支店抽出TableAdapter.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.銀行コードToolStripLabel, Me.銀行コードToolStripTextBox, Me.銀行名ToolStripLabel, Me.銀行名ToolStripTextBox})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 826)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1282, 27)
        Me.ToolStrip1.TabIndex = 1127
        Me.ToolStrip1.Text = "ToolStrip1"
        Me.ToolStrip1.Visible = False
        '
        '銀行コードToolStripLabel
        '
        Me.銀行コードToolStripLabel.Name = "銀行コードToolStripLabel"
        Me.銀行コードToolStripLabel.Size = New System.Drawing.Size(85, 24)
        Me.銀行コードToolStripLabel.Text = "銀行コード："
        '
        '銀行コードToolStripTextBox
        '
        Me.銀行コードToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.銀行コードToolStripTextBox.Name = "銀行コードToolStripTextBox"
        Me.銀行コードToolStripTextBox.Size = New System.Drawing.Size(70, 27)
        '
        '銀行名ToolStripLabel
        '
        Me.銀行名ToolStripLabel.Name = "銀行名ToolStripLabel"
        Me.銀行名ToolStripLabel.Size = New System.Drawing.Size(69, 24)
        Me.銀行名ToolStripLabel.Text = "銀行名："
        '
        '銀行名ToolStripTextBox
        '
        Me.銀行名ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.銀行名ToolStripTextBox.Name = "銀行名ToolStripTextBox"
        Me.銀行名ToolStripTextBox.Size = New System.Drawing.Size(220, 27)
        '
        '取引先マスターTabControl
        '
        Me.取引先マスターTabControl.Controls.Add(Me.取引先TabPage)
        Me.取引先マスターTabControl.Controls.Add(Me.銀行TabPage)
        Me.取引先マスターTabControl.Location = New System.Drawing.Point(24, 90)
        Me.取引先マスターTabControl.Name = "取引先マスターTabControl"
        Me.取引先マスターTabControl.SelectedIndex = 0
        Me.取引先マスターTabControl.Size = New System.Drawing.Size(1230, 710)
        Me.取引先マスターTabControl.TabIndex = 1
        '
        '取引先TabPage
        '
        Me.取引先TabPage.AutoScroll = True
        Me.取引先TabPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.取引先TabPage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.取引先TabPage.Controls.Add(Me.請求一覧表LinkLabel)
        Me.取引先TabPage.Controls.Add(Me.MonthCalendar2)
        Me.取引先TabPage.Controls.Add(Me.MonthCalendar1)
        Me.取引先TabPage.Controls.Add(次月繰越Label)
        Me.取引先TabPage.Controls.Add(今回入金額Label)
        Me.取引先TabPage.Controls.Add(調整額Label)
        Me.取引先TabPage.Controls.Add(今回売掛額Label)
        Me.取引先TabPage.Controls.Add(消費税額Label)
        Me.取引先TabPage.Controls.Add(今回売上額Label)
        Me.取引先TabPage.Controls.Add(前回締日残高Label)
        Me.取引先TabPage.Controls.Add(Me.次月繰越TextBox)
        Me.取引先TabPage.Controls.Add(Me.今回入金額TextBox)
        Me.取引先TabPage.Controls.Add(Me.調整額TextBox)
        Me.取引先TabPage.Controls.Add(Me.今回売掛額TextBox)
        Me.取引先TabPage.Controls.Add(Me.消費税TextBox)
        Me.取引先TabPage.Controls.Add(Me.今回売上額TextBox)
        Me.取引先TabPage.Controls.Add(Me.前回締日残高TextBox)
        Me.取引先TabPage.Controls.Add(今回締日最初Label)
        Me.取引先TabPage.Controls.Add(今回締日最終Label)
        Me.取引先TabPage.Controls.Add(前回締日Label)
        Me.取引先TabPage.Controls.Add(入金日Label)
        Me.取引先TabPage.Controls.Add(締日Label)
        Me.取引先TabPage.Controls.Add(Me.今回締日最終TextBox)
        Me.取引先TabPage.Controls.Add(Me.今回締日最初TextBox)
        Me.取引先TabPage.Controls.Add(Me.前回締日TextBox)
        Me.取引先TabPage.Controls.Add(Me.入金日ComboBox)
        Me.取引先TabPage.Controls.Add(Me.締日ComboBox)
        Me.取引先TabPage.Controls.Add(Me.担当者名TextBox)
        Me.取引先TabPage.Controls.Add(Me.担当者コードComboBox)
        Me.取引先TabPage.Controls.Add(担当者コードLabel)
        Me.取引先TabPage.Controls.Add(Me.敬称ComboBox)
        Me.取引先TabPage.Controls.Add(件数Label)
        Me.取引先TabPage.Controls.Add(Me.支店名代入用TextBox)
        Me.取引先TabPage.Controls.Add(Me.支店名TextBox)
        Me.取引先TabPage.Controls.Add(Me.MAPButton)
        Me.取引先TabPage.Controls.Add(Me.URLButton)
        Me.取引先TabPage.Controls.Add(Me.摘要TextBox)
        Me.取引先TabPage.Controls.Add(Me.TextBox1)
        Me.取引先TabPage.Controls.Add(Me.メール送信Button)
        Me.取引先TabPage.Controls.Add(Me.銀行名TextBox)
        Me.取引先TabPage.Controls.Add(Me.支店コードComboBox)
        Me.取引先TabPage.Controls.Add(Me.銀行コードComboBox)
        Me.取引先TabPage.Controls.Add(Me.GoogleButton)
        Me.取引先TabPage.Controls.Add(Me.預金種別ComboBox)
        Me.取引先TabPage.Controls.Add(Me.取引先コードComboBox)
        Me.取引先TabPage.Controls.Add(Me.取引先コード件数TextBox2)
        Me.取引先TabPage.Controls.Add(Label1)
        Me.取引先TabPage.Controls.Add(Me.商品コード件数TextBox)
        Me.取引先TabPage.Controls.Add(Me.最終コードTextBox)
        Me.取引先TabPage.Controls.Add(取引先コードLabel)
        Me.取引先TabPage.Controls.Add(取引先名Label)
        Me.取引先TabPage.Controls.Add(Me.取引先名TextBox)
        Me.取引先TabPage.Controls.Add(フリガナLabel)
        Me.取引先TabPage.Controls.Add(Me.フリガナTextBox)
        Me.取引先TabPage.Controls.Add(郵便番号Label)
        Me.取引先TabPage.Controls.Add(Me.郵便番号TextBox)
        Me.取引先TabPage.Controls.Add(住所１Label)
        Me.取引先TabPage.Controls.Add(Me.住所１TextBox)
        Me.取引先TabPage.Controls.Add(住所２Label)
        Me.取引先TabPage.Controls.Add(Me.住所２TextBox)
        Me.取引先TabPage.Controls.Add(電話番号Label)
        Me.取引先TabPage.Controls.Add(Me.電話番号TextBox)
        Me.取引先TabPage.Controls.Add(ファックスLabel)
        Me.取引先TabPage.Controls.Add(Me.ファックスTextBox)
        Me.取引先TabPage.Controls.Add(ＥメールLabel)
        Me.取引先TabPage.Controls.Add(Me.ＥメールTextBox)
        Me.取引先TabPage.Controls.Add(ＵＲＬLabel)
        Me.取引先TabPage.Controls.Add(Me.ＵＲＬTextBox)
        Me.取引先TabPage.Controls.Add(担当部署Label)
        Me.取引先TabPage.Controls.Add(Me.担当部署TextBox)
        Me.取引先TabPage.Controls.Add(担当者Label)
        Me.取引先TabPage.Controls.Add(Me.担当者TextBox)
        Me.取引先TabPage.Controls.Add(担当者電話番号Label)
        Me.取引先TabPage.Controls.Add(Me.担当者電話番号TextBox)
        Me.取引先TabPage.Controls.Add(摘要Label)
        Me.取引先TabPage.Controls.Add(銀行コードLabel)
        Me.取引先TabPage.Controls.Add(支店コードLabel)
        Me.取引先TabPage.Controls.Add(預金種別Label)
        Me.取引先TabPage.Controls.Add(口座番号Label)
        Me.取引先TabPage.Controls.Add(Me.口座番号TextBox)
        Me.取引先TabPage.Controls.Add(口座名義Label)
        Me.取引先TabPage.Controls.Add(Me.口座名義TextBox)
        Me.取引先TabPage.Controls.Add(Me.銀行支店コード代入用TextBox)
        Me.取引先TabPage.Controls.Add(メール署名Label)
        Me.取引先TabPage.Controls.Add(Me.メール署名TextBox)
        Me.取引先TabPage.Controls.Add(Me.請求書GroupBox)
        Me.取引先TabPage.Location = New System.Drawing.Point(4, 25)
        Me.取引先TabPage.Name = "取引先TabPage"
        Me.取引先TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.取引先TabPage.Size = New System.Drawing.Size(1222, 681)
        Me.取引先TabPage.TabIndex = 0
        Me.取引先TabPage.Text = "取引先"
        '
        '請求一覧表LinkLabel
        '
        Me.請求一覧表LinkLabel.AutoSize = True
        Me.請求一覧表LinkLabel.Location = New System.Drawing.Point(1036, 319)
        Me.請求一覧表LinkLabel.Name = "請求一覧表LinkLabel"
        Me.請求一覧表LinkLabel.Size = New System.Drawing.Size(82, 15)
        Me.請求一覧表LinkLabel.TabIndex = 1303
        Me.請求一覧表LinkLabel.TabStop = True
        Me.請求一覧表LinkLabel.Text = "請求一覧表"
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.Location = New System.Drawing.Point(455, 467)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.TabIndex = 1301
        Me.MonthCalendar2.Visible = False
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(343, 467)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 1300
        Me.MonthCalendar1.Visible = False
        '
        '次月繰越TextBox
        '
        Me.次月繰越TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.次月繰越TextBox.Enabled = False
        Me.次月繰越TextBox.Location = New System.Drawing.Point(850, 587)
        Me.次月繰越TextBox.Name = "次月繰越TextBox"
        Me.次月繰越TextBox.Size = New System.Drawing.Size(110, 22)
        Me.次月繰越TextBox.TabIndex = 1290
        Me.次月繰越TextBox.Text = "0"
        Me.次月繰越TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '今回入金額TextBox
        '
        Me.今回入金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "今回入金額", True))
        Me.今回入金額TextBox.Location = New System.Drawing.Point(850, 559)
        Me.今回入金額TextBox.Name = "今回入金額TextBox"
        Me.今回入金額TextBox.Size = New System.Drawing.Size(110, 22)
        Me.今回入金額TextBox.TabIndex = 1289
        Me.今回入金額TextBox.Text = "0"
        Me.今回入金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '調整額TextBox
        '
        Me.調整額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "調整額", True))
        Me.調整額TextBox.Location = New System.Drawing.Point(850, 531)
        Me.調整額TextBox.Name = "調整額TextBox"
        Me.調整額TextBox.Size = New System.Drawing.Size(110, 22)
        Me.調整額TextBox.TabIndex = 1288
        Me.調整額TextBox.Text = "0"
        Me.調整額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '今回売掛額TextBox
        '
        Me.今回売掛額TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.今回売掛額TextBox.Enabled = False
        Me.今回売掛額TextBox.Location = New System.Drawing.Point(850, 503)
        Me.今回売掛額TextBox.Name = "今回売掛額TextBox"
        Me.今回売掛額TextBox.Size = New System.Drawing.Size(110, 22)
        Me.今回売掛額TextBox.TabIndex = 1287
        Me.今回売掛額TextBox.Text = "0"
        Me.今回売掛額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費税TextBox
        '
        Me.消費税TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "消費税額", True))
        Me.消費税TextBox.Location = New System.Drawing.Point(850, 475)
        Me.消費税TextBox.Name = "消費税TextBox"
        Me.消費税TextBox.Size = New System.Drawing.Size(110, 22)
        Me.消費税TextBox.TabIndex = 1286
        Me.消費税TextBox.Text = "0"
        Me.消費税TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '今回売上額TextBox
        '
        Me.今回売上額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "今回売上額", True))
        Me.今回売上額TextBox.Location = New System.Drawing.Point(850, 447)
        Me.今回売上額TextBox.Name = "今回売上額TextBox"
        Me.今回売上額TextBox.Size = New System.Drawing.Size(110, 22)
        Me.今回売上額TextBox.TabIndex = 1285
        Me.今回売上額TextBox.Text = "0"
        Me.今回売上額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '前回締日残高TextBox
        '
        Me.前回締日残高TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "前回締日残高", True))
        Me.前回締日残高TextBox.Location = New System.Drawing.Point(850, 418)
        Me.前回締日残高TextBox.Name = "前回締日残高TextBox"
        Me.前回締日残高TextBox.Size = New System.Drawing.Size(110, 22)
        Me.前回締日残高TextBox.TabIndex = 1284
        Me.前回締日残高TextBox.Text = "0"
        Me.前回締日残高TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '今回締日最終TextBox
        '
        Me.今回締日最終TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.今回締日最終TextBox.Enabled = False
        Me.今回締日最終TextBox.Location = New System.Drawing.Point(221, 581)
        Me.今回締日最終TextBox.Name = "今回締日最終TextBox"
        Me.今回締日最終TextBox.Size = New System.Drawing.Size(90, 22)
        Me.今回締日最終TextBox.TabIndex = 1278
        '
        '今回締日最初TextBox
        '
        Me.今回締日最初TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.今回締日最初TextBox.Enabled = False
        Me.今回締日最初TextBox.Location = New System.Drawing.Point(221, 553)
        Me.今回締日最初TextBox.Name = "今回締日最初TextBox"
        Me.今回締日最初TextBox.Size = New System.Drawing.Size(90, 22)
        Me.今回締日最初TextBox.TabIndex = 1277
        '
        '前回締日TextBox
        '
        Me.前回締日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "前回締日", True))
        Me.前回締日TextBox.Location = New System.Drawing.Point(220, 525)
        Me.前回締日TextBox.Name = "前回締日TextBox"
        Me.前回締日TextBox.Size = New System.Drawing.Size(90, 22)
        Me.前回締日TextBox.TabIndex = 1276
        '
        '入金日ComboBox
        '
        Me.入金日ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "入金日", True))
        Me.入金日ComboBox.DataSource = Me.T入金日BindingSource
        Me.入金日ComboBox.DisplayMember = "入金日"
        Me.入金日ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.入金日ComboBox.DropDownWidth = 100
        Me.入金日ComboBox.FormattingEnabled = True
        Me.入金日ComboBox.Location = New System.Drawing.Point(220, 496)
        Me.入金日ComboBox.MaxDropDownItems = 32
        Me.入金日ComboBox.Name = "入金日ComboBox"
        Me.入金日ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.入金日ComboBox.TabIndex = 1275
        '
        'T入金日BindingSource
        '
        Me.T入金日BindingSource.DataMember = "T入金日"
        Me.T入金日BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '締日ComboBox
        '
        Me.締日ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "締日", True))
        Me.締日ComboBox.DataSource = Me.T締日BindingSource1
        Me.締日ComboBox.DisplayMember = "締日"
        Me.締日ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.締日ComboBox.DropDownWidth = 100
        Me.締日ComboBox.FormattingEnabled = True
        Me.締日ComboBox.Location = New System.Drawing.Point(220, 467)
        Me.締日ComboBox.MaxDropDownItems = 32
        Me.締日ComboBox.Name = "締日ComboBox"
        Me.締日ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.締日ComboBox.TabIndex = 1274
        '
        'T締日BindingSource1
        '
        Me.T締日BindingSource1.DataMember = "T締日"
        Me.T締日BindingSource1.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '担当者名TextBox
        '
        Me.担当者名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.担当者名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q担当者マスターコンボBindingSource, "担当者名", True))
        Me.担当者名TextBox.Location = New System.Drawing.Point(326, 439)
        Me.担当者名TextBox.Name = "担当者名TextBox"
        Me.担当者名TextBox.Size = New System.Drawing.Size(269, 22)
        Me.担当者名TextBox.TabIndex = 1273
        '
        'Q担当者マスターコンボBindingSource
        '
        Me.Q担当者マスターコンボBindingSource.DataMember = "Q担当者マスターコンボ"
        Me.Q担当者マスターコンボBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '担当者コードComboBox
        '
        Me.担当者コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "担当者コード", True))
        Me.担当者コードComboBox.DataSource = Me.Q担当者マスターコンボBindingSource
        Me.担当者コードComboBox.DisplayMember = "担当者コード"
        Me.担当者コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.担当者コードComboBox.DropDownWidth = 350
        Me.担当者コードComboBox.FormattingEnabled = True
        Me.担当者コードComboBox.Location = New System.Drawing.Point(221, 438)
        Me.担当者コードComboBox.MaxDropDownItems = 32
        Me.担当者コードComboBox.Name = "担当者コードComboBox"
        Me.担当者コードComboBox.Size = New System.Drawing.Size(100, 23)
        Me.担当者コードComboBox.TabIndex = 1272
        '
        '敬称ComboBox
        '
        Me.敬称ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "敬称", True))
        Me.敬称ComboBox.FormattingEnabled = True
        Me.敬称ComboBox.Items.AddRange(New Object() {"御中", "様", "殿", "行"})
        Me.敬称ComboBox.Location = New System.Drawing.Point(526, 157)
        Me.敬称ComboBox.Name = "敬称ComboBox"
        Me.敬称ComboBox.Size = New System.Drawing.Size(69, 23)
        Me.敬称ComboBox.TabIndex = 1270
        '
        '支店名代入用TextBox
        '
        Me.支店名代入用TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店名代入用TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "支店名代入用", True))
        Me.支店名代入用TextBox.Location = New System.Drawing.Point(830, 104)
        Me.支店名代入用TextBox.Name = "支店名代入用TextBox"
        Me.支店名代入用TextBox.Size = New System.Drawing.Size(290, 22)
        Me.支店名代入用TextBox.TabIndex = 1261
        '
        '支店名TextBox
        '
        Me.支店名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSITENBindingSource, "支店名", True))
        Me.支店名TextBox.Location = New System.Drawing.Point(830, 104)
        Me.支店名TextBox.Name = "支店名TextBox"
        Me.支店名TextBox.Size = New System.Drawing.Size(290, 22)
        Me.支店名TextBox.TabIndex = 1268
        '
        'MAPButton
        '
        Me.MAPButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MAPButton.ForeColor = System.Drawing.Color.Blue
        Me.MAPButton.Location = New System.Drawing.Point(526, 212)
        Me.MAPButton.Name = "MAPButton"
        Me.MAPButton.Size = New System.Drawing.Size(69, 25)
        Me.MAPButton.TabIndex = 1267
        Me.MAPButton.Text = "MAP"
        Me.ToolTip1.SetToolTip(Me.MAPButton, "MAP")
        Me.MAPButton.UseVisualStyleBackColor = False
        '
        'URLButton
        '
        Me.URLButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.URLButton.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.URLButton.ForeColor = System.Drawing.Color.Blue
        Me.URLButton.Location = New System.Drawing.Point(526, 352)
        Me.URLButton.Name = "URLButton"
        Me.URLButton.Size = New System.Drawing.Size(69, 25)
        Me.URLButton.TabIndex = 1266
        Me.URLButton.Text = "URL"
        Me.ToolTip1.SetToolTip(Me.URLButton, "URL")
        Me.URLButton.UseVisualStyleBackColor = False
        '
        '摘要TextBox
        '
        Me.摘要TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "摘要", True))
        Me.摘要TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.摘要TextBox.Location = New System.Drawing.Point(749, 216)
        Me.摘要TextBox.Multiline = True
        Me.摘要TextBox.Name = "摘要TextBox"
        Me.摘要TextBox.Size = New System.Drawing.Size(371, 89)
        Me.摘要TextBox.TabIndex = 1242
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q取引先マスターコンボBindingSource, "Ｅメール", True))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(761, 275)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(350, 22)
        Me.TextBox1.TabIndex = 1265
        '
        'メール送信Button
        '
        Me.メール送信Button.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.メール送信Button.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.メール送信Button.ForeColor = System.Drawing.Color.Blue
        Me.メール送信Button.Location = New System.Drawing.Point(526, 324)
        Me.メール送信Button.Name = "メール送信Button"
        Me.メール送信Button.Size = New System.Drawing.Size(69, 25)
        Me.メール送信Button.TabIndex = 1262
        Me.メール送信Button.Text = "送信"
        Me.ToolTip1.SetToolTip(Me.メール送信Button, "メール送信")
        Me.メール送信Button.UseVisualStyleBackColor = False
        '
        '銀行名TextBox
        '
        Me.銀行名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QGINKOUBindingSource, "銀行名", True))
        Me.銀行名TextBox.Location = New System.Drawing.Point(830, 76)
        Me.銀行名TextBox.Name = "銀行名TextBox"
        Me.銀行名TextBox.Size = New System.Drawing.Size(290, 22)
        Me.銀行名TextBox.TabIndex = 1259
        '
        '支店コードComboBox
        '
        Me.支店コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "支店コード", True))
        Me.支店コードComboBox.DataSource = Me.QSITENBindingSource
        Me.支店コードComboBox.DisplayMember = "支店コード"
        Me.支店コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.支店コードComboBox.DropDownWidth = 300
        Me.支店コードComboBox.FormattingEnabled = True
        Me.支店コードComboBox.Location = New System.Drawing.Point(749, 104)
        Me.支店コードComboBox.MaxDropDownItems = 32
        Me.支店コードComboBox.Name = "支店コードComboBox"
        Me.支店コードComboBox.Size = New System.Drawing.Size(75, 23)
        Me.支店コードComboBox.TabIndex = 1258
        '
        '銀行コードComboBox
        '
        Me.銀行コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "銀行コード", True))
        Me.銀行コードComboBox.DataSource = Me.QGINKOUBindingSource
        Me.銀行コードComboBox.DisplayMember = "銀行コード"
        Me.銀行コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.銀行コードComboBox.DropDownWidth = 300
        Me.銀行コードComboBox.FormattingEnabled = True
        Me.銀行コードComboBox.Location = New System.Drawing.Point(749, 76)
        Me.銀行コードComboBox.MaxDropDownItems = 32
        Me.銀行コードComboBox.Name = "銀行コードComboBox"
        Me.銀行コードComboBox.Size = New System.Drawing.Size(75, 23)
        Me.銀行コードComboBox.TabIndex = 1257
        '
        'GoogleButton
        '
        Me.GoogleButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GoogleButton.ForeColor = System.Drawing.Color.Blue
        Me.GoogleButton.Location = New System.Drawing.Point(526, 128)
        Me.GoogleButton.Name = "GoogleButton"
        Me.GoogleButton.Size = New System.Drawing.Size(69, 25)
        Me.GoogleButton.TabIndex = 1256
        Me.GoogleButton.Text = "Google"
        Me.ToolTip1.SetToolTip(Me.GoogleButton, "Google")
        Me.GoogleButton.UseVisualStyleBackColor = False
        '
        '預金種別ComboBox
        '
        Me.預金種別ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "預金種別", True))
        Me.預金種別ComboBox.FormattingEnabled = True
        Me.預金種別ComboBox.Items.AddRange(New Object() {"普通預金", "当座預金"})
        Me.預金種別ComboBox.Location = New System.Drawing.Point(749, 131)
        Me.預金種別ComboBox.Name = "預金種別ComboBox"
        Me.預金種別ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.預金種別ComboBox.TabIndex = 1255
        '
        '取引先コードComboBox
        '
        Me.取引先コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "取引先コード", True))
        Me.取引先コードComboBox.DataSource = Me.Q取引先マスターコンボBindingSource
        Me.取引先コードComboBox.DisplayMember = "取引先コード"
        Me.取引先コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.取引先コードComboBox.DropDownWidth = 350
        Me.取引先コードComboBox.FormattingEnabled = True
        Me.取引先コードComboBox.Location = New System.Drawing.Point(220, 102)
        Me.取引先コードComboBox.MaxDropDownItems = 32
        Me.取引先コードComboBox.Name = "取引先コードComboBox"
        Me.取引先コードComboBox.Size = New System.Drawing.Size(100, 23)
        Me.取引先コードComboBox.TabIndex = 1254
        '
        '取引先コード件数TextBox2
        '
        Me.取引先コード件数TextBox2.BackColor = System.Drawing.Color.White
        Me.取引先コード件数TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.取引先コード件数TextBox2.Enabled = False
        Me.取引先コード件数TextBox2.ForeColor = System.Drawing.Color.Black
        Me.取引先コード件数TextBox2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.取引先コード件数TextBox2.Location = New System.Drawing.Point(360, 74)
        Me.取引先コード件数TextBox2.Name = "取引先コード件数TextBox2"
        Me.取引先コード件数TextBox2.Size = New System.Drawing.Size(66, 22)
        Me.取引先コード件数TextBox2.TabIndex = 1253
        Me.取引先コード件数TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '商品コード件数TextBox
        '
        Me.商品コード件数TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.取引先コード件数TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q取引先コード件数BindingSource1, "取引先コード件数", True))
        Me.商品コード件数TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.商品コード件数TextBox.Location = New System.Drawing.Point(843, 247)
        Me.商品コード件数TextBox.Name = "商品コード件数TextBox"
        Me.商品コード件数TextBox.Size = New System.Drawing.Size(66, 22)
        Me.商品コード件数TextBox.TabIndex = 1251
        Me.商品コード件数TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '最終コードTextBox
        '
        Me.最終コードTextBox.BackColor = System.Drawing.Color.White
        Me.最終コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.最終コードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q取引先コード最終BindingSource1, "取引先コード最終", True))
        Me.最終コードTextBox.Enabled = False
        Me.最終コードTextBox.ForeColor = System.Drawing.Color.Black
        Me.最終コードTextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.最終コードTextBox.Location = New System.Drawing.Point(221, 74)
        Me.最終コードTextBox.Name = "最終コードTextBox"
        Me.最終コードTextBox.Size = New System.Drawing.Size(80, 22)
        Me.最終コードTextBox.TabIndex = 1250
        '
        '取引先名TextBox
        '
        Me.取引先名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "取引先名", True))
        Me.取引先名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.取引先名TextBox.Location = New System.Drawing.Point(220, 130)
        Me.取引先名TextBox.Name = "取引先名TextBox"
        Me.取引先名TextBox.Size = New System.Drawing.Size(300, 22)
        Me.取引先名TextBox.TabIndex = 1218
        '
        'フリガナTextBox
        '
        Me.フリガナTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "フリガナ", True))
        Me.フリガナTextBox.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.フリガナTextBox.Location = New System.Drawing.Point(220, 158)
        Me.フリガナTextBox.Name = "フリガナTextBox"
        Me.フリガナTextBox.Size = New System.Drawing.Size(300, 22)
        Me.フリガナTextBox.TabIndex = 1220
        '
        '郵便番号TextBox
        '
        Me.郵便番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "郵便番号", True))
        Me.郵便番号TextBox.Location = New System.Drawing.Point(220, 186)
        Me.郵便番号TextBox.Name = "郵便番号TextBox"
        Me.郵便番号TextBox.Size = New System.Drawing.Size(81, 22)
        Me.郵便番号TextBox.TabIndex = 1222
        '
        '住所１TextBox
        '
        Me.住所１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "住所１", True))
        Me.住所１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.住所１TextBox.Location = New System.Drawing.Point(220, 214)
        Me.住所１TextBox.Name = "住所１TextBox"
        Me.住所１TextBox.Size = New System.Drawing.Size(300, 22)
        Me.住所１TextBox.TabIndex = 1224
        Me.ToolTip1.SetToolTip(Me.住所１TextBox, "ダブルクリックで住所が検索できます。")
        '
        '住所２TextBox
        '
        Me.住所２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "住所２", True))
        Me.住所２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.住所２TextBox.Location = New System.Drawing.Point(220, 242)
        Me.住所２TextBox.Name = "住所２TextBox"
        Me.住所２TextBox.Size = New System.Drawing.Size(300, 22)
        Me.住所２TextBox.TabIndex = 1226
        '
        '電話番号TextBox
        '
        Me.電話番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "電話番号", True))
        Me.電話番号TextBox.Location = New System.Drawing.Point(220, 270)
        Me.電話番号TextBox.Name = "電話番号TextBox"
        Me.電話番号TextBox.Size = New System.Drawing.Size(110, 22)
        Me.電話番号TextBox.TabIndex = 1228
        '
        'ファックスTextBox
        '
        Me.ファックスTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "ファックス", True))
        Me.ファックスTextBox.Location = New System.Drawing.Point(220, 298)
        Me.ファックスTextBox.Name = "ファックスTextBox"
        Me.ファックスTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ファックスTextBox.TabIndex = 1230
        '
        'ＥメールTextBox
        '
        Me.ＥメールTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "Ｅメール", True))
        Me.ＥメールTextBox.Location = New System.Drawing.Point(220, 326)
        Me.ＥメールTextBox.Name = "ＥメールTextBox"
        Me.ＥメールTextBox.Size = New System.Drawing.Size(300, 22)
        Me.ＥメールTextBox.TabIndex = 1232
        '
        'ＵＲＬTextBox
        '
        Me.ＵＲＬTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "ＵＲＬ", True))
        Me.ＵＲＬTextBox.Location = New System.Drawing.Point(220, 354)
        Me.ＵＲＬTextBox.Name = "ＵＲＬTextBox"
        Me.ＵＲＬTextBox.Size = New System.Drawing.Size(300, 22)
        Me.ＵＲＬTextBox.TabIndex = 1234
        '
        '担当部署TextBox
        '
        Me.担当部署TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "担当部署", True))
        Me.担当部署TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.担当部署TextBox.Location = New System.Drawing.Point(220, 382)
        Me.担当部署TextBox.Name = "担当部署TextBox"
        Me.担当部署TextBox.Size = New System.Drawing.Size(149, 22)
        Me.担当部署TextBox.TabIndex = 1236
        '
        '担当者TextBox
        '
        Me.担当者TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "担当者", True))
        Me.担当者TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.担当者TextBox.Location = New System.Drawing.Point(446, 382)
        Me.担当者TextBox.Name = "担当者TextBox"
        Me.担当者TextBox.Size = New System.Drawing.Size(149, 22)
        Me.担当者TextBox.TabIndex = 1238
        '
        '担当者電話番号TextBox
        '
        Me.担当者電話番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "担当者電話番号", True))
        Me.担当者電話番号TextBox.Location = New System.Drawing.Point(221, 410)
        Me.担当者電話番号TextBox.Name = "担当者電話番号TextBox"
        Me.担当者電話番号TextBox.Size = New System.Drawing.Size(110, 22)
        Me.担当者電話番号TextBox.TabIndex = 1240
        '
        '口座番号TextBox
        '
        Me.口座番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "口座番号", True))
        Me.口座番号TextBox.Location = New System.Drawing.Point(749, 160)
        Me.口座番号TextBox.Name = "口座番号TextBox"
        Me.口座番号TextBox.Size = New System.Drawing.Size(75, 22)
        Me.口座番号TextBox.TabIndex = 1247
        '
        '口座名義TextBox
        '
        Me.口座名義TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "口座名義", True))
        Me.口座名義TextBox.Location = New System.Drawing.Point(749, 188)
        Me.口座名義TextBox.Name = "口座名義TextBox"
        Me.口座名義TextBox.Size = New System.Drawing.Size(267, 22)
        Me.口座名義TextBox.TabIndex = 1249
        '
        '銀行支店コード代入用TextBox
        '
        Me.銀行支店コード代入用TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店コード代入用TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "銀行支店コード代入用", True))
        Me.銀行支店コード代入用TextBox.Location = New System.Drawing.Point(749, 104)
        Me.銀行支店コード代入用TextBox.Name = "銀行支店コード代入用TextBox"
        Me.銀行支店コード代入用TextBox.Size = New System.Drawing.Size(73, 22)
        Me.銀行支店コード代入用TextBox.TabIndex = 1260
        '
        'メール署名TextBox
        '
        Me.メール署名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.メール署名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "メール署名", True))
        Me.メール署名TextBox.Enabled = False
        Me.メール署名TextBox.Location = New System.Drawing.Point(764, 216)
        Me.メール署名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.メール署名TextBox.Multiline = True
        Me.メール署名TextBox.Name = "メール署名TextBox"
        Me.メール署名TextBox.Size = New System.Drawing.Size(350, 75)
        Me.メール署名TextBox.TabIndex = 1263
        '
        'T会社情報BindingSource
        '
        Me.T会社情報BindingSource.DataMember = "T会社情報"
        Me.T会社情報BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '請求書GroupBox
        '
        Me.請求書GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.請求書GroupBox.Controls.Add(Me.請求書Button)
        Me.請求書GroupBox.Controls.Add(Me.領収書Button)
        Me.請求書GroupBox.Controls.Add(Me.繰越Button)
        Me.請求書GroupBox.Controls.Add(Me.今回入金日TextBox)
        Me.請求書GroupBox.ForeColor = System.Drawing.Color.Blue
        Me.請求書GroupBox.Location = New System.Drawing.Point(676, 337)
        Me.請求書GroupBox.Name = "請求書GroupBox"
        Me.請求書GroupBox.Size = New System.Drawing.Size(444, 296)
        Me.請求書GroupBox.TabIndex = 1299
        Me.請求書GroupBox.TabStop = False
        Me.請求書GroupBox.Text = "請　求　書"
        '
        '請求書Button
        '
        Me.請求書Button.ForeColor = System.Drawing.Color.Blue
        Me.請求書Button.Location = New System.Drawing.Point(67, 33)
        Me.請求書Button.Name = "請求書Button"
        Me.請求書Button.Size = New System.Drawing.Size(90, 30)
        Me.請求書Button.TabIndex = 1302
        Me.請求書Button.Text = "請求書"
        Me.ToolTip1.SetToolTip(Me.請求書Button, "請求書")
        Me.請求書Button.UseVisualStyleBackColor = True
        '
        '領収書Button
        '
        Me.領収書Button.ForeColor = System.Drawing.Color.Blue
        Me.領収書Button.Location = New System.Drawing.Point(259, 33)
        Me.領収書Button.Name = "領収書Button"
        Me.領収書Button.Size = New System.Drawing.Size(90, 30)
        Me.領収書Button.TabIndex = 1300
        Me.領収書Button.Text = "領収書"
        Me.ToolTip1.SetToolTip(Me.領収書Button, "領収書")
        Me.領収書Button.UseVisualStyleBackColor = True
        '
        '繰越Button
        '
        Me.繰越Button.ForeColor = System.Drawing.Color.Blue
        Me.繰越Button.Location = New System.Drawing.Point(163, 33)
        Me.繰越Button.Name = "繰越Button"
        Me.繰越Button.Size = New System.Drawing.Size(90, 30)
        Me.繰越Button.TabIndex = 1301
        Me.繰越Button.Text = "繰越"
        Me.ToolTip1.SetToolTip(Me.繰越Button, "繰越")
        Me.繰越Button.UseVisualStyleBackColor = True
        '
        '今回入金日TextBox
        '
        Me.今回入金日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "今回入金日", True))
        Me.今回入金日TextBox.Location = New System.Drawing.Point(300, 222)
        Me.今回入金日TextBox.Name = "今回入金日TextBox"
        Me.今回入金日TextBox.Size = New System.Drawing.Size(90, 22)
        Me.今回入金日TextBox.TabIndex = 1298
        '
        '銀行TabPage
        '
        Me.銀行TabPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.銀行TabPage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.銀行TabPage.Controls.Add(Me.インポートButton)
        Me.銀行TabPage.Controls.Add(Me.一括削除Button)
        Me.銀行TabPage.Controls.Add(Me.支店抽出ToolStrip)
        Me.銀行TabPage.Controls.Add(Me.銀行支店一覧LinkLabel)
        Me.銀行TabPage.Controls.Add(Me.戻るButton2)
        Me.銀行TabPage.Controls.Add(Me.銀行支店コード代入用TextBox2)
        Me.銀行TabPage.Controls.Add(Me.銀行支店コードTextBox)
        Me.銀行TabPage.Controls.Add(Me.銀行支店名TextBox2)
        Me.銀行TabPage.Controls.Add(Me.銀行コードTextBox)
        Me.銀行TabPage.Controls.Add(Me.銀行名TextBox2)
        Me.銀行TabPage.Controls.Add(Me.GINKOUコンボボックスDataGridView)
        Me.銀行TabPage.Controls.Add(Me.支店抽出DataGridView)
        Me.銀行TabPage.Controls.Add(Me.Button1)
        Me.銀行TabPage.Location = New System.Drawing.Point(4, 25)
        Me.銀行TabPage.Name = "銀行TabPage"
        Me.銀行TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.銀行TabPage.Size = New System.Drawing.Size(1222, 681)
        Me.銀行TabPage.TabIndex = 1
        Me.銀行TabPage.Text = "銀行"
        '
        'インポートButton
        '
        Me.インポートButton.ForeColor = System.Drawing.Color.Red
        Me.インポートButton.Location = New System.Drawing.Point(584, 15)
        Me.インポートButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.インポートButton.Name = "インポートButton"
        Me.インポートButton.Size = New System.Drawing.Size(90, 30)
        Me.インポートButton.TabIndex = 987
        Me.インポートButton.Text = "インポート"
        Me.インポートButton.UseVisualStyleBackColor = True
        '
        '一括削除Button
        '
        Me.一括削除Button.ForeColor = System.Drawing.Color.Red
        Me.一括削除Button.Location = New System.Drawing.Point(488, 15)
        Me.一括削除Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.一括削除Button.Name = "一括削除Button"
        Me.一括削除Button.Size = New System.Drawing.Size(90, 30)
        Me.一括削除Button.TabIndex = 986
        Me.一括削除Button.Text = "一括削除"
        Me.一括削除Button.UseVisualStyleBackColor = True
        '
        '支店抽出ToolStrip
        '
        Me.支店抽出ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.支店抽出ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.支店抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.支店コードToolStripLabel, Me.支店コードToolStripTextBox, Me.支店抽出ToolStripButton, Me.支店名ToolStripTextBox, Me.ToolStripLabel1, Me.銀行支店コード代入用ToolStripTextBox})
        Me.支店抽出ToolStrip.Location = New System.Drawing.Point(3, 647)
        Me.支店抽出ToolStrip.Name = "支店抽出ToolStrip"
        Me.支店抽出ToolStrip.Size = New System.Drawing.Size(1212, 27)
        Me.支店抽出ToolStrip.TabIndex = 985
        Me.支店抽出ToolStrip.Text = "支店抽出"
        Me.支店抽出ToolStrip.Visible = False
        '
        '支店コードToolStripLabel
        '
        Me.支店コードToolStripLabel.Name = "支店コードToolStripLabel"
        Me.支店コードToolStripLabel.Size = New System.Drawing.Size(73, 24)
        Me.支店コードToolStripLabel.Text = "支店コード:"
        '
        '支店コードToolStripTextBox
        '
        Me.支店コードToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店コードToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.支店コードToolStripTextBox.Name = "支店コードToolStripTextBox"
        Me.支店コードToolStripTextBox.Size = New System.Drawing.Size(100, 27)
        '
        '支店抽出ToolStripButton
        '
        Me.支店抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.支店抽出ToolStripButton.Name = "支店抽出ToolStripButton"
        Me.支店抽出ToolStripButton.Size = New System.Drawing.Size(58, 24)
        Me.支店抽出ToolStripButton.Text = "支店名"
        '
        '支店名ToolStripTextBox
        '
        Me.支店名ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店名ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.支店名ToolStripTextBox.Name = "支店名ToolStripTextBox"
        Me.支店名ToolStripTextBox.Size = New System.Drawing.Size(150, 27)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(145, 24)
        Me.ToolStripLabel1.Text = "銀行支店コード代入用"
        '
        '銀行支店コード代入用ToolStripTextBox
        '
        Me.銀行支店コード代入用ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店コード代入用ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.銀行支店コード代入用ToolStripTextBox.Name = "銀行支店コード代入用ToolStripTextBox"
        Me.銀行支店コード代入用ToolStripTextBox.Size = New System.Drawing.Size(100, 27)
        '
        '銀行支店一覧LinkLabel
        '
        Me.銀行支店一覧LinkLabel.AutoSize = True
        Me.銀行支店一覧LinkLabel.Location = New System.Drawing.Point(1077, 30)
        Me.銀行支店一覧LinkLabel.Name = "銀行支店一覧LinkLabel"
        Me.銀行支店一覧LinkLabel.Size = New System.Drawing.Size(97, 15)
        Me.銀行支店一覧LinkLabel.TabIndex = 984
        Me.銀行支店一覧LinkLabel.TabStop = True
        Me.銀行支店一覧LinkLabel.Text = "銀行支店一覧"
        '
        '戻るButton2
        '
        Me.戻るButton2.ForeColor = System.Drawing.Color.Blue
        Me.戻るButton2.Location = New System.Drawing.Point(680, 15)
        Me.戻るButton2.Name = "戻るButton2"
        Me.戻るButton2.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton2.TabIndex = 983
        Me.戻るButton2.Text = "戻る"
        Me.戻るButton2.UseVisualStyleBackColor = True
        '
        '銀行支店コード代入用TextBox2
        '
        Me.銀行支店コード代入用TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店コード代入用TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "銀行支店コード代入用", True))
        Me.銀行支店コード代入用TextBox2.Enabled = False
        Me.銀行支店コード代入用TextBox2.Location = New System.Drawing.Point(315, 23)
        Me.銀行支店コード代入用TextBox2.Name = "銀行支店コード代入用TextBox2"
        Me.銀行支店コード代入用TextBox2.Size = New System.Drawing.Size(102, 22)
        Me.銀行支店コード代入用TextBox2.TabIndex = 982
        '
        '銀行支店コードTextBox
        '
        Me.銀行支店コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店コードTextBox.Enabled = False
        Me.銀行支店コードTextBox.Location = New System.Drawing.Point(44, 23)
        Me.銀行支店コードTextBox.Name = "銀行支店コードTextBox"
        Me.銀行支店コードTextBox.Size = New System.Drawing.Size(76, 22)
        Me.銀行支店コードTextBox.TabIndex = 981
        '
        '銀行支店名TextBox2
        '
        Me.銀行支店名TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店名TextBox2.Enabled = False
        Me.銀行支店名TextBox2.Location = New System.Drawing.Point(126, 23)
        Me.銀行支店名TextBox2.Name = "銀行支店名TextBox2"
        Me.銀行支店名TextBox2.Size = New System.Drawing.Size(183, 22)
        Me.銀行支店名TextBox2.TabIndex = 980
        '
        '銀行コードTextBox
        '
        Me.銀行コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行コードTextBox.Enabled = False
        Me.銀行コードTextBox.Location = New System.Drawing.Point(782, 23)
        Me.銀行コードTextBox.Name = "銀行コードTextBox"
        Me.銀行コードTextBox.Size = New System.Drawing.Size(76, 22)
        Me.銀行コードTextBox.TabIndex = 979
        '
        '銀行名TextBox2
        '
        Me.銀行名TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行名TextBox2.Enabled = False
        Me.銀行名TextBox2.Location = New System.Drawing.Point(864, 23)
        Me.銀行名TextBox2.Name = "銀行名TextBox2"
        Me.銀行名TextBox2.Size = New System.Drawing.Size(183, 22)
        Me.銀行名TextBox2.TabIndex = 978
        '
        'GINKOUコンボボックスDataGridView
        '
        Me.GINKOUコンボボックスDataGridView.AllowUserToAddRows = False
        Me.GINKOUコンボボックスDataGridView.AllowUserToDeleteRows = False
        Me.GINKOUコンボボックスDataGridView.AutoGenerateColumns = False
        Me.GINKOUコンボボックスDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GINKOUコンボボックスDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GINKOUコンボボックスDataGridView.ColumnHeadersHeight = 29
        Me.GINKOUコンボボックスDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.銀行コードDataGridViewTextBoxColumn1, Me.銀行名DataGridViewTextBoxColumn1, Me.銀行名カナDataGridViewTextBoxColumn})
        Me.GINKOUコンボボックスDataGridView.DataSource = Me.QGINKOUBindingSource
        Me.GINKOUコンボボックスDataGridView.Location = New System.Drawing.Point(782, 51)
        Me.GINKOUコンボボックスDataGridView.Name = "GINKOUコンボボックスDataGridView"
        Me.GINKOUコンボボックスDataGridView.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GINKOUコンボボックスDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GINKOUコンボボックスDataGridView.RowHeadersWidth = 50
        Me.GINKOUコンボボックスDataGridView.RowTemplate.Height = 24
        Me.GINKOUコンボボックスDataGridView.Size = New System.Drawing.Size(392, 608)
        Me.GINKOUコンボボックスDataGridView.TabIndex = 977
        '
        '銀行コードDataGridViewTextBoxColumn1
        '
        Me.銀行コードDataGridViewTextBoxColumn1.DataPropertyName = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn1.HeaderText = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.銀行コードDataGridViewTextBoxColumn1.Name = "銀行コードDataGridViewTextBoxColumn1"
        Me.銀行コードDataGridViewTextBoxColumn1.ReadOnly = True
        Me.銀行コードDataGridViewTextBoxColumn1.Width = 50
        '
        '銀行名DataGridViewTextBoxColumn1
        '
        Me.銀行名DataGridViewTextBoxColumn1.DataPropertyName = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn1.HeaderText = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.銀行名DataGridViewTextBoxColumn1.Name = "銀行名DataGridViewTextBoxColumn1"
        Me.銀行名DataGridViewTextBoxColumn1.ReadOnly = True
        Me.銀行名DataGridViewTextBoxColumn1.Width = 175
        '
        '銀行名カナDataGridViewTextBoxColumn
        '
        Me.銀行名カナDataGridViewTextBoxColumn.DataPropertyName = "銀行名カナ"
        Me.銀行名カナDataGridViewTextBoxColumn.HeaderText = "銀行名カナ"
        Me.銀行名カナDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行名カナDataGridViewTextBoxColumn.Name = "銀行名カナDataGridViewTextBoxColumn"
        Me.銀行名カナDataGridViewTextBoxColumn.ReadOnly = True
        Me.銀行名カナDataGridViewTextBoxColumn.Visible = False
        Me.銀行名カナDataGridViewTextBoxColumn.Width = 125
        '
        '支店抽出DataGridView
        '
        Me.支店抽出DataGridView.AllowUserToAddRows = False
        Me.支店抽出DataGridView.AllowUserToDeleteRows = False
        Me.支店抽出DataGridView.AutoGenerateColumns = False
        Me.支店抽出DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.支店抽出DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.支店抽出DataGridView.ColumnHeadersHeight = 29
        Me.支店抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.支店コードDataGridViewTextBoxColumn, Me.支店名DataGridViewTextBoxColumn, Me.銀行コードDataGridViewTextBoxColumn, Me.銀行名DataGridViewTextBoxColumn, Me.銀行コード_支店コード})
        Me.支店抽出DataGridView.DataSource = Me.Q支店抽出BindingSource
        Me.支店抽出DataGridView.Location = New System.Drawing.Point(44, 50)
        Me.支店抽出DataGridView.Name = "支店抽出DataGridView"
        Me.支店抽出DataGridView.ReadOnly = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.支店抽出DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.支店抽出DataGridView.RowHeadersWidth = 50
        Me.支店抽出DataGridView.RowTemplate.Height = 24
        Me.支店抽出DataGridView.Size = New System.Drawing.Size(726, 608)
        Me.支店抽出DataGridView.TabIndex = 976
        '
        '支店コードDataGridViewTextBoxColumn
        '
        Me.支店コードDataGridViewTextBoxColumn.DataPropertyName = "支店コード"
        Me.支店コードDataGridViewTextBoxColumn.HeaderText = "支店コード"
        Me.支店コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.支店コードDataGridViewTextBoxColumn.Name = "支店コードDataGridViewTextBoxColumn"
        Me.支店コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.支店コードDataGridViewTextBoxColumn.Width = 50
        '
        '支店名DataGridViewTextBoxColumn
        '
        Me.支店名DataGridViewTextBoxColumn.DataPropertyName = "支店名"
        Me.支店名DataGridViewTextBoxColumn.HeaderText = "支店名"
        Me.支店名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.支店名DataGridViewTextBoxColumn.Name = "支店名DataGridViewTextBoxColumn"
        Me.支店名DataGridViewTextBoxColumn.ReadOnly = True
        Me.支店名DataGridViewTextBoxColumn.Width = 200
        '
        '銀行コードDataGridViewTextBoxColumn
        '
        Me.銀行コードDataGridViewTextBoxColumn.DataPropertyName = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn.HeaderText = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行コードDataGridViewTextBoxColumn.Name = "銀行コードDataGridViewTextBoxColumn"
        Me.銀行コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.銀行コードDataGridViewTextBoxColumn.Width = 50
        '
        '銀行名DataGridViewTextBoxColumn
        '
        Me.銀行名DataGridViewTextBoxColumn.DataPropertyName = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn.HeaderText = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行名DataGridViewTextBoxColumn.Name = "銀行名DataGridViewTextBoxColumn"
        Me.銀行名DataGridViewTextBoxColumn.ReadOnly = True
        Me.銀行名DataGridViewTextBoxColumn.Width = 175
        '
        '銀行コード_支店コード
        '
        Me.銀行コード_支店コード.DataPropertyName = "銀行コード_支店コード"
        Me.銀行コード_支店コード.HeaderText = "銀行コード_支店コード"
        Me.銀行コード_支店コード.MinimumWidth = 6
        Me.銀行コード_支店コード.Name = "銀行コード_支店コード"
        Me.銀行コード_支店コード.ReadOnly = True
        Me.銀行コード_支店コード.Visible = False
        Me.銀行コード_支店コード.Width = 125
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(488, 15)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 30)
        Me.Button1.TabIndex = 1184
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        '検索Button2
        '
        Me.検索Button2.ForeColor = System.Drawing.Color.Blue
        Me.検索Button2.Location = New System.Drawing.Point(493, 29)
        Me.検索Button2.Name = "検索Button2"
        Me.検索Button2.Size = New System.Drawing.Size(90, 30)
        Me.検索Button2.TabIndex = 1299
        Me.検索Button2.Text = "検索"
        Me.ToolTip1.SetToolTip(Me.検索Button2, "検索")
        Me.検索Button2.UseVisualStyleBackColor = True
        '
        'ダミーLabel
        '
        Me.ダミーLabel.ForeColor = System.Drawing.Color.Blue
        Me.ダミーLabel.Location = New System.Drawing.Point(147, 90)
        Me.ダミーLabel.Name = "ダミーLabel"
        Me.ダミーLabel.Size = New System.Drawing.Size(1107, 25)
        Me.ダミーLabel.TabIndex = 1131
        Me.ダミーLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '入力日TextBox
        '
        Me.入力日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T取引先マスターBindingSource, "入力日", True))
        Me.入力日TextBox.Location = New System.Drawing.Point(1082, 805)
        Me.入力日TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.入力日TextBox.Name = "入力日TextBox"
        Me.入力日TextBox.Size = New System.Drawing.Size(172, 22)
        Me.入力日TextBox.TabIndex = 2
        '
        'QSITENBindingSource1
        '
        Me.QSITENBindingSource1.DataMember = "QSITEN"
        Me.QSITENBindingSource1.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '一覧表Button
        '
        Me.一覧表Button.ForeColor = System.Drawing.Color.Blue
        Me.一覧表Button.Location = New System.Drawing.Point(1069, 29)
        Me.一覧表Button.Name = "一覧表Button"
        Me.一覧表Button.Size = New System.Drawing.Size(90, 30)
        Me.一覧表Button.TabIndex = 1183
        Me.一覧表Button.Text = "一覧表"
        Me.ToolTip1.SetToolTip(Me.一覧表Button, "一覧表")
        Me.一覧表Button.UseVisualStyleBackColor = True
        '
        'T会社情報TableAdapter
        '
        Me.T会社情報TableAdapter.ClearBeforeFill = True
        '
        'Q取引先コード既使用BindingSource
        '
        Me.Q取引先コード既使用BindingSource.DataMember = "Q取引先コード既使用"
        Me.Q取引先コード既使用BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q取引先コード既使用TableAdapter
        '
        Me.Q取引先コード既使用TableAdapter.ClearBeforeFill = True
        '
        'Q担当者マスターコンボTableAdapter
        '
        Me.Q担当者マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'T担当者マスターBindingSource
        '
        Me.T担当者マスターBindingSource.DataMember = "T担当者マスター"
        Me.T担当者マスターBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'T担当者マスターTableAdapter
        '
        Me.T担当者マスターTableAdapter.ClearBeforeFill = True
        '
        'T締日BindingSource
        '
        Me.T締日BindingSource.DataMember = "T締日"
        Me.T締日BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'T締日TableAdapter
        '
        Me.T締日TableAdapter.ClearBeforeFill = True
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
        'T入金日TableAdapter
        '
        Me.T入金日TableAdapter.ClearBeforeFill = True
        '
        '取引先BindingNavigator
        '
        Me.取引先BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.取引先BindingNavigator.BindingSource = Me.T取引先マスターBindingSource
        Me.取引先BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.取引先BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.取引先BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.取引先BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.取引先BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.取引先BindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.取引先BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.取引先BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.取引先BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.取引先BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.取引先BindingNavigator.Name = "取引先BindingNavigator"
        Me.取引先BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.取引先BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.取引先BindingNavigator.TabIndex = 1300
        Me.取引先BindingNavigator.Text = "BindingNavigator1"
        Me.取引先BindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        '取引先マスター
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.取引先BindingNavigator)
        Me.Controls.Add(Me.一覧表Button)
        Me.Controls.Add(入力日Label)
        Me.Controls.Add(Me.ダミーLabel)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.入力日TextBox)
        Me.Controls.Add(Me.現在時刻TextBox)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.本日曜日TextBox)
        Me.Controls.Add(Me.本日日付TextBox)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.削除Button)
        Me.Controls.Add(Me.検索Button)
        Me.Controls.Add(Me.変更Button)
        Me.Controls.Add(Me.新規登録Button)
        Me.Controls.Add(Me.クリアButton)
        Me.Controls.Add(Me.最後へButton)
        Me.Controls.Add(Me.次へButton)
        Me.Controls.Add(Me.前へButton)
        Me.Controls.Add(Me.最初へButton)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.取引先マスターTabControl)
        Me.Controls.Add(Me.検索Button2)
        Me.Name = "取引先マスター"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "取引先マスター"
        CType(Me.T取引先マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q取引先マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q取引先コード件数BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q取引先コード最終BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q取引先マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QGINKOUBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q支店抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q取引先コード件数BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q取引先コード最終BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QSITENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.取引先マスターTabControl.ResumeLayout(False)
        Me.取引先TabPage.ResumeLayout(False)
        Me.取引先TabPage.PerformLayout()
        CType(Me.T入金日BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T締日BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q担当者マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.請求書GroupBox.ResumeLayout(False)
        Me.請求書GroupBox.PerformLayout()
        Me.銀行TabPage.ResumeLayout(False)
        Me.銀行TabPage.PerformLayout()
        Me.支店抽出ToolStrip.ResumeLayout(False)
        Me.支店抽出ToolStrip.PerformLayout()
        CType(Me.GINKOUコンボボックスDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.支店抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QSITENBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q取引先コード既使用BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T担当者マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T締日BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入庫出庫伝票データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.取引先BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.取引先BindingNavigator.ResumeLayout(False)
        Me.取引先BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
