Partial Class 売上出庫伝票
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
        Dim 最終データLabel As System.Windows.Forms.Label
        Dim 取引先コードLabel As System.Windows.Forms.Label
        Dim 納品先コードLabel As System.Windows.Forms.Label
        Dim 売上担当者コードLabel As System.Windows.Forms.Label
        Dim 売上消費税率Label As System.Windows.Forms.Label
        Dim 売上形態Label As System.Windows.Forms.Label
        Dim 売上値引額Label As System.Windows.Forms.Label
        Dim 仕入備考Label As System.Windows.Forms.Label
        Dim 取引先摘要参照Label As System.Windows.Forms.Label
        Dim ＥメールLabel As System.Windows.Forms.Label
        Dim 入力日Label As System.Windows.Forms.Label
        Dim 受注日付Label As System.Windows.Forms.Label
        Dim 売上日付Label As System.Windows.Forms.Label
        Dim 入金予定日Label As System.Windows.Forms.Label
        Dim 売上価額Label As System.Windows.Forms.Label
        Dim 消費税額Label As System.Windows.Forms.Label
        Dim 仕切価額Label As System.Windows.Forms.Label
        Dim 入金金額Label As System.Windows.Forms.Label
        Dim 伝票番号Label1 As System.Windows.Forms.Label
        Dim 明細番号Label As System.Windows.Forms.Label
        Dim 分類コードLabel As System.Windows.Forms.Label
        Dim 商品コードLabel As System.Windows.Forms.Label
        Dim 標準価格Label As System.Windows.Forms.Label
        Dim 掛け率Label As System.Windows.Forms.Label
        Dim 販売価格Label As System.Windows.Forms.Label
        Dim 出庫数量Label As System.Windows.Forms.Label
        Dim 売上合計Label As System.Windows.Forms.Label
        Me.__VisualBasic汎用売上帳_SQLDataSet = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet()
        Me.T入庫出庫伝票データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T入庫出庫明細データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q売上出庫伝票BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q取引先マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q納品先マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q担当者マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T消費税率マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q掛け率マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q分類マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q売上出庫明細抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q売上出庫伝票合計抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q売上最終コードBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T入庫出庫伝票データTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T入庫出庫伝票データTableAdapter()
        Me.T入庫出庫明細データTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T入庫出庫明細データTableAdapter()
        Me.Q売上出庫伝票TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q売上出庫伝票TableAdapter()
        Me.Q取引先マスターコンボTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q取引先マスターコンボTableAdapter()
        Me.Q納品先マスターコンボTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q納品先マスターコンボTableAdapter()
        Me.Q担当者マスターコンボTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q担当者マスターコンボTableAdapter()
        Me.T消費税率マスターTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T消費税率マスターTableAdapter()
        Me.Q掛け率マスターコンボTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q掛け率マスターコンボTableAdapter()
        Me.Q分類マスターコンボTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q分類マスターコンボTableAdapter()
        Me.Q売上出庫明細抽出TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q売上出庫明細抽出TableAdapter()
        Me.Q売上出庫伝票合計抽出TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q売上出庫伝票合計抽出TableAdapter()
        Me.T会社情報TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T会社情報TableAdapter()
        Me.Q売上最終コードTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q売上最終コードTableAdapter()
        Me.Q商品抽出TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q商品抽出TableAdapter()
        Me.TableAdapterManager = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.TableAdapterManager()
        Me.タブインデックス = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.新規登録Button = New System.Windows.Forms.Button()
        Me.クリアButton = New System.Windows.Forms.Button()
        Me.変更Button = New System.Windows.Forms.Button()
        Me.削除Button = New System.Windows.Forms.Button()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.最初へButton = New System.Windows.Forms.Button()
        Me.前へButton = New System.Windows.Forms.Button()
        Me.次へButton = New System.Windows.Forms.Button()
        Me.最後へButton = New System.Windows.Forms.Button()
        Me.仕入伝票Button = New System.Windows.Forms.Button()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar3 = New System.Windows.Forms.MonthCalendar()
        伝票番号Label = New System.Windows.Forms.Label()
        Me.伝票番号ComboBox = New System.Windows.Forms.ComboBox()
        Me.検索Button = New System.Windows.Forms.Button()
        最終データLabel = New System.Windows.Forms.Label()
        Me.最終データTextBox = New System.Windows.Forms.TextBox()
        取引先コードLabel = New System.Windows.Forms.Label()
        Me.取引先コードComboBox = New System.Windows.Forms.ComboBox()
        Me.取引先名TextBox = New System.Windows.Forms.TextBox()
        納品先コードLabel = New System.Windows.Forms.Label()
        Me.納品先コードComboBox = New System.Windows.Forms.ComboBox()
        Me.納品先名TextBox = New System.Windows.Forms.TextBox()
        売上担当者コードLabel = New System.Windows.Forms.Label()
        Me.売上担当者コードComboBox = New System.Windows.Forms.ComboBox()
        Me.売上担当者名TextBox = New System.Windows.Forms.TextBox()
        Me.売上担当者部署TextBox = New System.Windows.Forms.TextBox()
        売上消費税率Label = New System.Windows.Forms.Label()
        Me.売上消費税率ComboBox = New System.Windows.Forms.ComboBox()
        売上形態Label = New System.Windows.Forms.Label()
        Me.売上形態ComboBox = New System.Windows.Forms.ComboBox()
        売上値引額Label = New System.Windows.Forms.Label()
        Me.売上値引額TextBoxダミー = New System.Windows.Forms.TextBox()
        Me.売上値引額TextBox = New System.Windows.Forms.TextBox()
        仕入備考Label = New System.Windows.Forms.Label()
        Me.仕入備考TextBox = New System.Windows.Forms.TextBox()
        取引先摘要参照Label = New System.Windows.Forms.Label()
        Me.取引先摘要参照TextBox = New System.Windows.Forms.TextBox()
        ＥメールLabel = New System.Windows.Forms.Label()
        Me.ＥメールTextBox = New System.Windows.Forms.TextBox()
        Me.メール送信Button = New System.Windows.Forms.Button()
        Me.メール署名TextBox = New System.Windows.Forms.TextBox()
        入力日Label = New System.Windows.Forms.Label()
        Me.入力日TextBox = New System.Windows.Forms.TextBox()
        Me.入力Button = New System.Windows.Forms.Button()
        受注日付Label = New System.Windows.Forms.Label()
        Me.受注日付TextBox = New System.Windows.Forms.TextBox()
        売上日付Label = New System.Windows.Forms.Label()
        Me.売上日付TextBox = New System.Windows.Forms.TextBox()
        入金予定日Label = New System.Windows.Forms.Label()
        Me.入金予定日TextBox = New System.Windows.Forms.TextBox()
        売上価額Label = New System.Windows.Forms.Label()
        Me.売上価額TextBox = New System.Windows.Forms.TextBox()
        消費税額Label = New System.Windows.Forms.Label()
        Me.消費税額TextBox = New System.Windows.Forms.TextBox()
        仕切価額Label = New System.Windows.Forms.Label()
        Me.仕切価額TextBox = New System.Windows.Forms.TextBox()
        入金金額Label = New System.Windows.Forms.Label()
        Me.入金金額TextBox = New System.Windows.Forms.TextBox()
        Me.フォルダを開くLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.電卓LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.Q売上出庫明細抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.出庫商品コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.商品名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.分類名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.標準価格DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上掛け率DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.販売価格DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出庫数量DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上合計DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.開くButton = New System.Windows.Forms.Button()
        伝票番号Label1 = New System.Windows.Forms.Label()
        Me.伝票番号TextBox = New System.Windows.Forms.TextBox()
        明細番号Label = New System.Windows.Forms.Label()
        Me.明細番号TextBox = New System.Windows.Forms.TextBox()
        分類コードLabel = New System.Windows.Forms.Label()
        Me.分類コードComboBox = New System.Windows.Forms.ComboBox()
        Me.分類名TextBox = New System.Windows.Forms.TextBox()
        商品コードLabel = New System.Windows.Forms.Label()
        Me.商品抽出ComboBox = New System.Windows.Forms.ComboBox()
        Me.商品名TextBox = New System.Windows.Forms.TextBox()
        標準価格Label = New System.Windows.Forms.Label()
        Me.標準価格TextBoxダミー = New System.Windows.Forms.TextBox()
        Me.標準価格TextBox = New System.Windows.Forms.TextBox()
        掛け率Label = New System.Windows.Forms.Label()
        Me.掛け率ComboBox = New System.Windows.Forms.ComboBox()
        販売価格Label = New System.Windows.Forms.Label()
        Me.販売価格TextBoxダミー = New System.Windows.Forms.TextBox()
        Me.販売価格TextBox = New System.Windows.Forms.TextBox()
        出庫数量Label = New System.Windows.Forms.Label()
        Me.出庫数量ComboBox = New System.Windows.Forms.ComboBox()
        売上合計Label = New System.Windows.Forms.Label()
        Me.売上合計TextBox = New System.Windows.Forms.TextBox()
        Me.新規登録Button2 = New System.Windows.Forms.Button()
        Me.変更Button2 = New System.Windows.Forms.Button()
        Me.削除Button2 = New System.Windows.Forms.Button()
        Me.クリアButton2 = New System.Windows.Forms.Button()
        Me.T入庫出庫明細データDataGridView = New System.Windows.Forms.DataGridView()
        Me.伝票番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出庫商品コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上掛け率DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.販売価格DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出庫数量DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.選択行TextBox = New System.Windows.Forms.TextBox()
        Me.分類コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入庫出庫伝票データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入庫出庫明細データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q売上出庫伝票BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q取引先マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q納品先マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q担当者マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T消費税率マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q掛け率マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q分類マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q売上出庫明細抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q売上出庫伝票合計抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q売上最終コードBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.タブインデックス.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.Q売上出庫明細抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'T入庫出庫明細データBindingSource
        '
        Me.T入庫出庫明細データBindingSource.DataMember = "T入庫出庫明細データ"
        Me.T入庫出庫明細データBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q売上出庫伝票BindingSource
        '
        Me.Q売上出庫伝票BindingSource.DataMember = "Q売上出庫伝票"
        Me.Q売上出庫伝票BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q取引先マスターコンボBindingSource
        '
        Me.Q取引先マスターコンボBindingSource.DataMember = "Q取引先マスターコンボ"
        Me.Q取引先マスターコンボBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q納品先マスターコンボBindingSource
        '
        Me.Q納品先マスターコンボBindingSource.DataMember = "Q納品先マスターコンボ"
        Me.Q納品先マスターコンボBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q担当者マスターコンボBindingSource
        '
        Me.Q担当者マスターコンボBindingSource.DataMember = "Q担当者マスターコンボ"
        Me.Q担当者マスターコンボBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'T消費税率マスターBindingSource
        '
        Me.T消費税率マスターBindingSource.DataMember = "T消費税率マスター"
        Me.T消費税率マスターBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q掛け率マスターコンボBindingSource
        '
        Me.Q掛け率マスターコンボBindingSource.DataMember = "Q掛け率マスターコンボ"
        Me.Q掛け率マスターコンボBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q分類マスターコンボBindingSource
        '
        Me.Q分類マスターコンボBindingSource.DataMember = "Q分類マスターコンボ"
        Me.Q分類マスターコンボBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q売上出庫明細抽出BindingSource
        '
        Me.Q売上出庫明細抽出BindingSource.DataMember = "Q売上出庫明細抽出"
        Me.Q売上出庫明細抽出BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q売上出庫伝票合計抽出BindingSource
        '
        Me.Q売上出庫伝票合計抽出BindingSource.DataMember = "Q売上出庫伝票合計抽出"
        Me.Q売上出庫伝票合計抽出BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'T会社情報BindingSource
        '
        Me.T会社情報BindingSource.DataMember = "T会社情報"
        Me.T会社情報BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q売上最終コードBindingSource
        '
        Me.Q売上最終コードBindingSource.DataMember = "Q売上最終コード"
        Me.Q売上最終コードBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'T入庫出庫伝票データTableAdapter
        '
        Me.T入庫出庫伝票データTableAdapter.ClearBeforeFill = True
        '
        'T入庫出庫明細データTableAdapter
        '
        Me.T入庫出庫明細データTableAdapter.ClearBeforeFill = True
        '
        'Q売上出庫伝票TableAdapter
        '
        Me.Q売上出庫伝票TableAdapter.ClearBeforeFill = True
        '
        'Q取引先マスターコンボTableAdapter
        '
        Me.Q取引先マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'Q納品先マスターコンボTableAdapter
        '
        Me.Q納品先マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'Q担当者マスターコンボTableAdapter
        '
        Me.Q担当者マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'T消費税率マスターTableAdapter
        '
        Me.T消費税率マスターTableAdapter.ClearBeforeFill = True
        '
        'Q掛け率マスターコンボTableAdapter
        '
        Me.Q掛け率マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'Q分類マスターコンボTableAdapter
        '
        Me.Q分類マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'Q売上出庫明細抽出TableAdapter
        '
        Me.Q売上出庫明細抽出TableAdapter.ClearBeforeFill = True
        '
        'Q売上出庫伝票合計抽出TableAdapter
        '
        Me.Q売上出庫伝票合計抽出TableAdapter.ClearBeforeFill = True
        '
        'T会社情報TableAdapter
        '
        Me.T会社情報TableAdapter.ClearBeforeFill = True
        '
        'Q売上最終コードTableAdapter
        '
        Me.Q売上最終コードTableAdapter.ClearBeforeFill = True
        '
        'Q商品抽出TableAdapter
        '
        Me.Q商品抽出TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.T入庫出庫伝票データTableAdapter = Me.T入庫出庫伝票データTableAdapter
        Me.TableAdapterManager.T入庫出庫明細データTableAdapter = Me.T入庫出庫明細データTableAdapter
        Me.TableAdapterManager.UpdateOrder = VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'メニューButton
        '
        Me.メニューButton.ForeColor = System.Drawing.Color.Blue
        Me.メニューButton.Location = New System.Drawing.Point(13, 29)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(90, 30)
        Me.メニューButton.TabIndex = 0
        Me.メニューButton.Text = "終了"
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        '新規登録Button
        '
        Me.新規登録Button.ForeColor = System.Drawing.Color.Blue
        Me.新規登録Button.Location = New System.Drawing.Point(109, 29)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(90, 30)
        Me.新規登録Button.TabIndex = 1
        Me.新規登録Button.Text = "新規登録"
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        'クリアButton
        '
        Me.クリアButton.ForeColor = System.Drawing.Color.Blue
        Me.クリアButton.Location = New System.Drawing.Point(205, 29)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(90, 30)
        Me.クリアButton.TabIndex = 2
        Me.クリアButton.Text = "クリア"
        Me.クリアButton.UseVisualStyleBackColor = True
        '
        '変更Button
        '
        Me.変更Button.ForeColor = System.Drawing.Color.Blue
        Me.変更Button.Location = New System.Drawing.Point(301, 29)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(90, 30)
        Me.変更Button.TabIndex = 3
        Me.変更Button.Text = "変更"
        Me.変更Button.UseVisualStyleBackColor = True
        '
        '削除Button
        '
        Me.削除Button.ForeColor = System.Drawing.Color.Blue
        Me.削除Button.Location = New System.Drawing.Point(397, 29)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 4
        Me.削除Button.Text = "削除"
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '保存Button
        '
        Me.保存Button.ForeColor = System.Drawing.Color.Blue
        Me.保存Button.Location = New System.Drawing.Point(493, 29)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 5
        Me.保存Button.Text = "保存"
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.ForeColor = System.Drawing.Color.Blue
        Me.印刷Button.Location = New System.Drawing.Point(589, 29)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(90, 30)
        Me.印刷Button.TabIndex = 6
        Me.印刷Button.Text = "印刷"
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        '最初へButton
        '
        Me.最初へButton.ForeColor = System.Drawing.Color.Blue
        Me.最初へButton.Location = New System.Drawing.Point(685, 29)
        Me.最初へButton.Name = "最初へButton"
        Me.最初へButton.Size = New System.Drawing.Size(90, 30)
        Me.最初へButton.TabIndex = 7
        Me.最初へButton.Text = "最初へ"
        Me.最初へButton.UseVisualStyleBackColor = True
        '
        '前へButton
        '
        Me.前へButton.ForeColor = System.Drawing.Color.Blue
        Me.前へButton.Location = New System.Drawing.Point(781, 29)
        Me.前へButton.Name = "前へButton"
        Me.前へButton.Size = New System.Drawing.Size(90, 30)
        Me.前へButton.TabIndex = 8
        Me.前へButton.Text = "前へ"
        Me.前へButton.UseVisualStyleBackColor = True
        '
        '次へButton
        '
        Me.次へButton.ForeColor = System.Drawing.Color.Blue
        Me.次へButton.Location = New System.Drawing.Point(877, 29)
        Me.次へButton.Name = "次へButton"
        Me.次へButton.Size = New System.Drawing.Size(90, 30)
        Me.次へButton.TabIndex = 9
        Me.次へButton.Text = "次へ"
        Me.次へButton.UseVisualStyleBackColor = True
        '
        '最後へButton
        '
        Me.最後へButton.ForeColor = System.Drawing.Color.Blue
        Me.最後へButton.Location = New System.Drawing.Point(973, 29)
        Me.最後へButton.Name = "最後へButton"
        Me.最後へButton.Size = New System.Drawing.Size(90, 30)
        Me.最後へButton.TabIndex = 10
        Me.最後へButton.Text = "最後へ"
        Me.最後へButton.UseVisualStyleBackColor = True
        '
        '仕入伝票Button
        '
        Me.仕入伝票Button.ForeColor = System.Drawing.Color.Blue
        Me.仕入伝票Button.Location = New System.Drawing.Point(1069, 29)
        Me.仕入伝票Button.Name = "仕入伝票Button"
        Me.仕入伝票Button.Size = New System.Drawing.Size(90, 30)
        Me.仕入伝票Button.TabIndex = 11
        Me.仕入伝票Button.Text = "仕入伝票"
        Me.仕入伝票Button.UseVisualStyleBackColor = True
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Blue
        Me.戻るButton.Location = New System.Drawing.Point(1165, 29)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 12
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(376, 62)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(540, 22)
        Me.キャプションLabel.TabIndex = 13
        '
        'タブインデックス
        '
        Me.タブインデックス.Controls.Add(Me.TabPage1)
        Me.タブインデックス.Controls.Add(Me.TabPage2)
        Me.タブインデックス.Location = New System.Drawing.Point(12, 90)
        Me.タブインデックス.Name = "タブインデックス"
        Me.タブインデックス.SelectedIndex = 0
        Me.タブインデックス.Size = New System.Drawing.Size(1258, 755)
        Me.タブインデックス.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.MonthCalendar1)
        Me.TabPage1.Controls.Add(Me.MonthCalendar2)
        Me.TabPage1.Controls.Add(Me.MonthCalendar3)
        Me.TabPage1.Controls.Add(伝票番号Label)
        Me.TabPage1.Controls.Add(Me.伝票番号ComboBox)
        Me.TabPage1.Controls.Add(Me.検索Button)
        Me.TabPage1.Controls.Add(最終データLabel)
        Me.TabPage1.Controls.Add(Me.最終データTextBox)
        Me.TabPage1.Controls.Add(取引先コードLabel)
        Me.TabPage1.Controls.Add(Me.取引先コードComboBox)
        Me.TabPage1.Controls.Add(Me.取引先名TextBox)
        Me.TabPage1.Controls.Add(納品先コードLabel)
        Me.TabPage1.Controls.Add(Me.納品先コードComboBox)
        Me.TabPage1.Controls.Add(Me.納品先名TextBox)
        Me.TabPage1.Controls.Add(売上担当者コードLabel)
        Me.TabPage1.Controls.Add(Me.売上担当者コードComboBox)
        Me.TabPage1.Controls.Add(Me.売上担当者名TextBox)
        Me.TabPage1.Controls.Add(Me.売上担当者部署TextBox)
        Me.TabPage1.Controls.Add(売上消費税率Label)
        Me.TabPage1.Controls.Add(Me.売上消費税率ComboBox)
        Me.TabPage1.Controls.Add(売上形態Label)
        Me.TabPage1.Controls.Add(Me.売上形態ComboBox)
        Me.TabPage1.Controls.Add(売上値引額Label)
        Me.TabPage1.Controls.Add(Me.売上値引額TextBoxダミー)
        Me.TabPage1.Controls.Add(Me.売上値引額TextBox)
        Me.TabPage1.Controls.Add(仕入備考Label)
        Me.TabPage1.Controls.Add(Me.仕入備考TextBox)
        Me.TabPage1.Controls.Add(取引先摘要参照Label)
        Me.TabPage1.Controls.Add(Me.取引先摘要参照TextBox)
        Me.TabPage1.Controls.Add(ＥメールLabel)
        Me.TabPage1.Controls.Add(Me.ＥメールTextBox)
        Me.TabPage1.Controls.Add(Me.メール送信Button)
        Me.TabPage1.Controls.Add(Me.メール署名TextBox)
        Me.TabPage1.Controls.Add(入力日Label)
        Me.TabPage1.Controls.Add(Me.入力日TextBox)
        Me.TabPage1.Controls.Add(Me.入力Button)
        Me.TabPage1.Controls.Add(受注日付Label)
        Me.TabPage1.Controls.Add(Me.受注日付TextBox)
        Me.TabPage1.Controls.Add(売上日付Label)
        Me.TabPage1.Controls.Add(Me.売上日付TextBox)
        Me.TabPage1.Controls.Add(入金予定日Label)
        Me.TabPage1.Controls.Add(Me.入金予定日TextBox)
        Me.TabPage1.Controls.Add(売上価額Label)
        Me.TabPage1.Controls.Add(Me.売上価額TextBox)
        Me.TabPage1.Controls.Add(消費税額Label)
        Me.TabPage1.Controls.Add(Me.消費税額TextBox)
        Me.TabPage1.Controls.Add(仕切価額Label)
        Me.TabPage1.Controls.Add(Me.仕切価額TextBox)
        Me.TabPage1.Controls.Add(入金金額Label)
        Me.TabPage1.Controls.Add(Me.入金金額TextBox)
        Me.TabPage1.Controls.Add(Me.フォルダを開くLinkLabel)
        Me.TabPage1.Controls.Add(Me.電卓LinkLabel)
        Me.TabPage1.Controls.Add(Me.Q売上出庫明細抽出DataGridView)
        Me.TabPage1.Controls.Add(Me.開くButton)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1250, 726)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "売上伝票"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(830, 49)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 100
        Me.MonthCalendar1.Visible = False
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.Location = New System.Drawing.Point(830, 81)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.TabIndex = 101
        Me.MonthCalendar2.Visible = False
        '
        'MonthCalendar3
        '
        Me.MonthCalendar3.Location = New System.Drawing.Point(830, 113)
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
        Me.伝票番号ComboBox.DataSource = Me.Q売上出庫伝票BindingSource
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
        '最終データLabel
        '
        最終データLabel.AutoSize = True
        最終データLabel.ForeColor = System.Drawing.Color.Blue
        最終データLabel.Location = New System.Drawing.Point(400, 20)
        最終データLabel.Name = "最終データLabel"
        最終データLabel.Text = "最終伝票番号:"
        '
        '最終データTextBox
        '
        Me.最終データTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q売上最終コードBindingSource, "売上最終コード", True))
        Me.最終データTextBox.Location = New System.Drawing.Point(500, 17)
        Me.最終データTextBox.Name = "最終データTextBox"
        Me.最終データTextBox.ReadOnly = True
        Me.最終データTextBox.Size = New System.Drawing.Size(90, 22)
        Me.最終データTextBox.TabIndex = 3
        '
        '取引先コードLabel
        '
        取引先コードLabel.AutoSize = True
        取引先コードLabel.ForeColor = System.Drawing.Color.Blue
        取引先コードLabel.Location = New System.Drawing.Point(20, 52)
        取引先コードLabel.Name = "取引先コードLabel"
        取引先コードLabel.Text = "取引先コード:"
        '
        '取引先コードComboBox
        '
        Me.取引先コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "取引先コード", True))
        Me.取引先コードComboBox.DataSource = Me.Q取引先マスターコンボBindingSource
        Me.取引先コードComboBox.DisplayMember = "取引先コード"
        Me.取引先コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.取引先コードComboBox.DropDownWidth = 350
        Me.取引先コードComboBox.FormattingEnabled = True
        Me.取引先コードComboBox.Location = New System.Drawing.Point(130, 49)
        Me.取引先コードComboBox.MaxDropDownItems = 32
        Me.取引先コードComboBox.Name = "取引先コードComboBox"
        Me.取引先コードComboBox.Size = New System.Drawing.Size(100, 23)
        Me.取引先コードComboBox.TabIndex = 4
        '
        '取引先名TextBox
        '
        Me.取引先名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q取引先マスターコンボBindingSource, "取引先名", True))
        Me.取引先名TextBox.Location = New System.Drawing.Point(236, 49)
        Me.取引先名TextBox.Name = "取引先名TextBox"
        Me.取引先名TextBox.ReadOnly = True
        Me.取引先名TextBox.Size = New System.Drawing.Size(300, 22)
        Me.取引先名TextBox.TabIndex = 5
        '
        '納品先コードLabel
        '
        納品先コードLabel.AutoSize = True
        納品先コードLabel.ForeColor = System.Drawing.Color.Blue
        納品先コードLabel.Location = New System.Drawing.Point(20, 84)
        納品先コードLabel.Name = "納品先コードLabel"
        納品先コードLabel.Text = "納品先コード:"
        '
        '納品先コードComboBox
        '
        Me.納品先コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "納品先コード", True))
        Me.納品先コードComboBox.DataSource = Me.Q納品先マスターコンボBindingSource
        Me.納品先コードComboBox.DisplayMember = "取引先コード"
        Me.納品先コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.納品先コードComboBox.DropDownWidth = 350
        Me.納品先コードComboBox.FormattingEnabled = True
        Me.納品先コードComboBox.Location = New System.Drawing.Point(130, 81)
        Me.納品先コードComboBox.MaxDropDownItems = 32
        Me.納品先コードComboBox.Name = "納品先コードComboBox"
        Me.納品先コードComboBox.Size = New System.Drawing.Size(100, 23)
        Me.納品先コードComboBox.TabIndex = 6
        '
        '納品先名TextBox
        '
        Me.納品先名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q納品先マスターコンボBindingSource, "取引先名", True))
        Me.納品先名TextBox.Location = New System.Drawing.Point(236, 81)
        Me.納品先名TextBox.Name = "納品先名TextBox"
        Me.納品先名TextBox.ReadOnly = True
        Me.納品先名TextBox.Size = New System.Drawing.Size(300, 22)
        Me.納品先名TextBox.TabIndex = 7
        '
        '売上担当者コードLabel
        '
        売上担当者コードLabel.AutoSize = True
        売上担当者コードLabel.ForeColor = System.Drawing.Color.Blue
        売上担当者コードLabel.Location = New System.Drawing.Point(20, 116)
        売上担当者コードLabel.Name = "売上担当者コードLabel"
        売上担当者コードLabel.Text = "売上担当者:"
        '
        '売上担当者コードComboBox
        '
        Me.売上担当者コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "売上担当者コード", True))
        Me.売上担当者コードComboBox.DataSource = Me.Q担当者マスターコンボBindingSource
        Me.売上担当者コードComboBox.DisplayMember = "担当者コード"
        Me.売上担当者コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.売上担当者コードComboBox.DropDownWidth = 350
        Me.売上担当者コードComboBox.FormattingEnabled = True
        Me.売上担当者コードComboBox.Location = New System.Drawing.Point(130, 113)
        Me.売上担当者コードComboBox.MaxDropDownItems = 32
        Me.売上担当者コードComboBox.Name = "売上担当者コードComboBox"
        Me.売上担当者コードComboBox.Size = New System.Drawing.Size(100, 23)
        Me.売上担当者コードComboBox.TabIndex = 8
        '
        '売上担当者名TextBox
        '
        Me.売上担当者名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q担当者マスターコンボBindingSource, "担当者名", True))
        Me.売上担当者名TextBox.Location = New System.Drawing.Point(236, 113)
        Me.売上担当者名TextBox.Name = "売上担当者名TextBox"
        Me.売上担当者名TextBox.ReadOnly = True
        Me.売上担当者名TextBox.Size = New System.Drawing.Size(147, 22)
        Me.売上担当者名TextBox.TabIndex = 9
        '
        '売上担当者部署TextBox
        '
        Me.売上担当者部署TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q担当者マスターコンボBindingSource, "部署名", True))
        Me.売上担当者部署TextBox.Location = New System.Drawing.Point(389, 113)
        Me.売上担当者部署TextBox.Name = "売上担当者部署TextBox"
        Me.売上担当者部署TextBox.ReadOnly = True
        Me.売上担当者部署TextBox.Size = New System.Drawing.Size(147, 22)
        Me.売上担当者部署TextBox.TabIndex = 10
        '
        '売上消費税率Label
        '
        売上消費税率Label.AutoSize = True
        売上消費税率Label.ForeColor = System.Drawing.Color.Blue
        売上消費税率Label.Location = New System.Drawing.Point(20, 148)
        売上消費税率Label.Name = "売上消費税率Label"
        売上消費税率Label.Text = "消費税率:"
        '
        '売上消費税率ComboBox
        '
        Me.売上消費税率ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "売上消費税率", True))
        Me.売上消費税率ComboBox.DataSource = Me.T消費税率マスターBindingSource
        Me.売上消費税率ComboBox.DisplayMember = "消費税率"
        Me.売上消費税率ComboBox.FormattingEnabled = True
        Me.売上消費税率ComboBox.Location = New System.Drawing.Point(130, 145)
        Me.売上消費税率ComboBox.MaxDropDownItems = 32
        Me.売上消費税率ComboBox.Name = "売上消費税率ComboBox"
        Me.売上消費税率ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.売上消費税率ComboBox.TabIndex = 11
        '
        '売上形態Label
        '
        売上形態Label.AutoSize = True
        売上形態Label.ForeColor = System.Drawing.Color.Blue
        売上形態Label.Location = New System.Drawing.Point(20, 180)
        売上形態Label.Name = "売上形態Label"
        売上形態Label.Text = "売上形態:"
        '
        '売上形態ComboBox
        '
        Me.売上形態ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "売上形態", True))
        Me.売上形態ComboBox.FormattingEnabled = True
        Me.売上形態ComboBox.Location = New System.Drawing.Point(130, 177)
        Me.売上形態ComboBox.MaxDropDownItems = 32
        Me.売上形態ComboBox.Name = "売上形態ComboBox"
        Me.売上形態ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.売上形態ComboBox.TabIndex = 12
        '
        '売上値引額Label
        '
        売上値引額Label.AutoSize = True
        売上値引額Label.ForeColor = System.Drawing.Color.Blue
        売上値引額Label.Location = New System.Drawing.Point(20, 212)
        売上値引額Label.Name = "売上値引額Label"
        売上値引額Label.Text = "値引額:"
        '
        '売上値引額TextBoxダミー
        '
        Me.売上値引額TextBoxダミー.Location = New System.Drawing.Point(130, 209)
        Me.売上値引額TextBoxダミー.Name = "売上値引額TextBoxダミー"
        Me.売上値引額TextBoxダミー.Size = New System.Drawing.Size(100, 22)
        Me.売上値引額TextBoxダミー.TabIndex = 13
        Me.売上値引額TextBoxダミー.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '売上値引額TextBox
        '
        Me.売上値引額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "値引額", True))
        Me.売上値引額TextBox.Location = New System.Drawing.Point(236, 209)
        Me.売上値引額TextBox.Name = "売上値引額TextBox"
        Me.売上値引額TextBox.ReadOnly = True
        Me.売上値引額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.売上値引額TextBox.TabIndex = 14
        Me.売上値引額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '仕入備考Label
        '
        仕入備考Label.AutoSize = True
        仕入備考Label.ForeColor = System.Drawing.Color.Blue
        仕入備考Label.Location = New System.Drawing.Point(20, 244)
        仕入備考Label.Name = "仕入備考Label"
        仕入備考Label.Text = "備考:"
        '
        '仕入備考TextBox
        '
        Me.仕入備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "備考", True))
        Me.仕入備考TextBox.Location = New System.Drawing.Point(130, 241)
        Me.仕入備考TextBox.Name = "仕入備考TextBox"
        Me.仕入備考TextBox.Size = New System.Drawing.Size(406, 22)
        Me.仕入備考TextBox.TabIndex = 15
        '
        '取引先摘要参照Label
        '
        取引先摘要参照Label.AutoSize = True
        取引先摘要参照Label.ForeColor = System.Drawing.Color.Blue
        取引先摘要参照Label.Location = New System.Drawing.Point(20, 276)
        取引先摘要参照Label.Name = "取引先摘要参照Label"
        取引先摘要参照Label.Text = "取引先摘要:"
        '
        '取引先摘要参照TextBox
        '
        Me.取引先摘要参照TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q取引先マスターコンボBindingSource, "摘要", True))
        Me.取引先摘要参照TextBox.Location = New System.Drawing.Point(130, 273)
        Me.取引先摘要参照TextBox.Name = "取引先摘要参照TextBox"
        Me.取引先摘要参照TextBox.ReadOnly = True
        Me.取引先摘要参照TextBox.Size = New System.Drawing.Size(406, 22)
        Me.取引先摘要参照TextBox.TabIndex = 16
        '
        'ＥメールLabel
        '
        ＥメールLabel.AutoSize = True
        ＥメールLabel.ForeColor = System.Drawing.Color.Blue
        ＥメールLabel.Location = New System.Drawing.Point(20, 308)
        ＥメールLabel.Name = "ＥメールLabel"
        ＥメールLabel.Text = "Ｅメール:"
        '
        'ＥメールTextBox
        '
        Me.ＥメールTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q取引先マスターコンボBindingSource, "Ｅメール", True))
        Me.ＥメールTextBox.Location = New System.Drawing.Point(130, 305)
        Me.ＥメールTextBox.Name = "ＥメールTextBox"
        Me.ＥメールTextBox.ReadOnly = True
        Me.ＥメールTextBox.Size = New System.Drawing.Size(300, 22)
        Me.ＥメールTextBox.TabIndex = 17
        '
        'メール送信Button
        '
        Me.メール送信Button.ForeColor = System.Drawing.Color.Blue
        Me.メール送信Button.Location = New System.Drawing.Point(436, 303)
        Me.メール送信Button.Name = "メール送信Button"
        Me.メール送信Button.Size = New System.Drawing.Size(100, 27)
        Me.メール送信Button.TabIndex = 18
        Me.メール送信Button.Text = "メール送信"
        Me.メール送信Button.UseVisualStyleBackColor = True
        '
        'メール署名TextBox
        '
        Me.メール署名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "メール署名", True))
        Me.メール署名TextBox.Location = New System.Drawing.Point(542, 305)
        Me.メール署名TextBox.Name = "メール署名TextBox"
        Me.メール署名TextBox.ReadOnly = True
        Me.メール署名TextBox.Size = New System.Drawing.Size(300, 22)
        Me.メール署名TextBox.TabIndex = 19
        '
        '入力日Label
        '
        入力日Label.AutoSize = True
        入力日Label.ForeColor = System.Drawing.Color.Blue
        入力日Label.Location = New System.Drawing.Point(600, 20)
        入力日Label.Name = "入力日Label"
        入力日Label.Text = "入力日:"
        '
        '入力日TextBox
        '
        Me.入力日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "入力日", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "yyyy/MM/dd"))
        Me.入力日TextBox.Location = New System.Drawing.Point(710, 17)
        Me.入力日TextBox.Name = "入力日TextBox"
        Me.入力日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.入力日TextBox.TabIndex = 20
        '
        '入力Button
        '
        Me.入力Button.ForeColor = System.Drawing.Color.Blue
        Me.入力Button.Location = New System.Drawing.Point(816, 15)
        Me.入力Button.Name = "入力Button"
        Me.入力Button.Size = New System.Drawing.Size(80, 27)
        Me.入力Button.TabIndex = 21
        Me.入力Button.Text = "入力"
        Me.入力Button.UseVisualStyleBackColor = True
        '
        '受注日付Label
        '
        受注日付Label.AutoSize = True
        受注日付Label.ForeColor = System.Drawing.Color.Blue
        受注日付Label.Location = New System.Drawing.Point(600, 52)
        受注日付Label.Name = "受注日付Label"
        受注日付Label.Text = "受注日付:"
        '
        '受注日付TextBox
        '
        Me.受注日付TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "受注日付", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "yyyy/MM/dd"))
        Me.受注日付TextBox.Location = New System.Drawing.Point(710, 49)
        Me.受注日付TextBox.Name = "受注日付TextBox"
        Me.受注日付TextBox.Size = New System.Drawing.Size(100, 22)
        Me.受注日付TextBox.TabIndex = 22
        '
        '売上日付Label
        '
        売上日付Label.AutoSize = True
        売上日付Label.ForeColor = System.Drawing.Color.Blue
        売上日付Label.Location = New System.Drawing.Point(600, 84)
        売上日付Label.Name = "売上日付Label"
        売上日付Label.Text = "売上日付:"
        '
        '売上日付TextBox
        '
        Me.売上日付TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "売上日付", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "yyyy/MM/dd"))
        Me.売上日付TextBox.Location = New System.Drawing.Point(710, 81)
        Me.売上日付TextBox.Name = "売上日付TextBox"
        Me.売上日付TextBox.Size = New System.Drawing.Size(100, 22)
        Me.売上日付TextBox.TabIndex = 23
        '
        '入金予定日Label
        '
        入金予定日Label.AutoSize = True
        入金予定日Label.ForeColor = System.Drawing.Color.Blue
        入金予定日Label.Location = New System.Drawing.Point(600, 116)
        入金予定日Label.Name = "入金予定日Label"
        入金予定日Label.Text = "入金予定日:"
        '
        '入金予定日TextBox
        '
        Me.入金予定日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫伝票データBindingSource, "入金予定日", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "yyyy/MM/dd"))
        Me.入金予定日TextBox.Location = New System.Drawing.Point(710, 113)
        Me.入金予定日TextBox.Name = "入金予定日TextBox"
        Me.入金予定日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.入金予定日TextBox.TabIndex = 24
        '
        '売上価額Label
        '
        売上価額Label.AutoSize = True
        売上価額Label.ForeColor = System.Drawing.Color.Blue
        売上価額Label.Location = New System.Drawing.Point(600, 148)
        売上価額Label.Name = "売上価額Label"
        売上価額Label.Text = "売上価額:"
        '
        '売上価額TextBox
        '
        Me.売上価額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q売上出庫伝票合計抽出BindingSource, "売上価額", True))
        Me.売上価額TextBox.Location = New System.Drawing.Point(710, 145)
        Me.売上価額TextBox.Name = "売上価額TextBox"
        Me.売上価額TextBox.ReadOnly = True
        Me.売上価額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.売上価額TextBox.TabIndex = 25
        Me.売上価額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費税額Label
        '
        消費税額Label.AutoSize = True
        消費税額Label.ForeColor = System.Drawing.Color.Blue
        消費税額Label.Location = New System.Drawing.Point(600, 180)
        消費税額Label.Name = "消費税額Label"
        消費税額Label.Text = "消費税額:"
        '
        '消費税額TextBox
        '
        Me.消費税額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q売上出庫伝票合計抽出BindingSource, "消費税額", True))
        Me.消費税額TextBox.Location = New System.Drawing.Point(710, 177)
        Me.消費税額TextBox.Name = "消費税額TextBox"
        Me.消費税額TextBox.ReadOnly = True
        Me.消費税額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.消費税額TextBox.TabIndex = 26
        Me.消費税額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '仕切価額Label
        '
        仕切価額Label.AutoSize = True
        仕切価額Label.ForeColor = System.Drawing.Color.Blue
        仕切価額Label.Location = New System.Drawing.Point(600, 212)
        仕切価額Label.Name = "仕切価額Label"
        仕切価額Label.Text = "売上金額:"
        '
        '仕切価額TextBox
        '
        Me.仕切価額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q売上出庫伝票合計抽出BindingSource, "売上金額", True))
        Me.仕切価額TextBox.Location = New System.Drawing.Point(710, 209)
        Me.仕切価額TextBox.Name = "仕切価額TextBox"
        Me.仕切価額TextBox.ReadOnly = True
        Me.仕切価額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.仕切価額TextBox.TabIndex = 27
        Me.仕切価額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '入金金額Label
        '
        入金金額Label.AutoSize = True
        入金金額Label.ForeColor = System.Drawing.Color.Blue
        入金金額Label.Location = New System.Drawing.Point(600, 244)
        入金金額Label.Name = "入金金額Label"
        入金金額Label.Text = "入金金額:"
        '
        '入金金額TextBox
        '
        Me.入金金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q売上出庫伝票合計抽出BindingSource, "入金金額", True))
        Me.入金金額TextBox.Location = New System.Drawing.Point(710, 241)
        Me.入金金額TextBox.Name = "入金金額TextBox"
        Me.入金金額TextBox.ReadOnly = True
        Me.入金金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.入金金額TextBox.TabIndex = 28
        Me.入金金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'フォルダを開くLinkLabel
        '
        Me.フォルダを開くLinkLabel.AutoSize = True
        Me.フォルダを開くLinkLabel.Location = New System.Drawing.Point(1100, 20)
        Me.フォルダを開くLinkLabel.Name = "フォルダを開くLinkLabel"
        Me.フォルダを開くLinkLabel.TabIndex = 29
        Me.フォルダを開くLinkLabel.TabStop = True
        Me.フォルダを開くLinkLabel.Text = "フォルダを開く"
        '
        '電卓LinkLabel
        '
        Me.電卓LinkLabel.AutoSize = True
        Me.電卓LinkLabel.Location = New System.Drawing.Point(1100, 45)
        Me.電卓LinkLabel.Name = "電卓LinkLabel"
        Me.電卓LinkLabel.TabIndex = 30
        Me.電卓LinkLabel.TabStop = True
        Me.電卓LinkLabel.Text = "電卓"
        '
        'Q売上出庫明細抽出DataGridView
        '
        Me.Q売上出庫明細抽出DataGridView.AllowUserToAddRows = False
        Me.Q売上出庫明細抽出DataGridView.AutoGenerateColumns = False
        Me.Q売上出庫明細抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q売上出庫明細抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.出庫商品コードDataGridViewTextBoxColumn, Me.商品名DataGridViewTextBoxColumn, Me.分類名DataGridViewTextBoxColumn, Me.標準価格DataGridViewTextBoxColumn, Me.売上掛け率DataGridViewTextBoxColumn, Me.販売価格DataGridViewTextBoxColumn, Me.出庫数量DataGridViewTextBoxColumn, Me.売上合計DataGridViewTextBoxColumn, Me.明細番号DataGridViewTextBoxColumn})
        Me.Q売上出庫明細抽出DataGridView.DataSource = Me.Q売上出庫明細抽出BindingSource
        Me.Q売上出庫明細抽出DataGridView.Location = New System.Drawing.Point(20, 345)
        Me.Q売上出庫明細抽出DataGridView.Name = "Q売上出庫明細抽出DataGridView"
        Me.Q売上出庫明細抽出DataGridView.ReadOnly = True
        Me.Q売上出庫明細抽出DataGridView.RowHeadersWidth = 30
        Me.Q売上出庫明細抽出DataGridView.RowTemplate.Height = 24
        Me.Q売上出庫明細抽出DataGridView.Size = New System.Drawing.Size(1190, 300)
        Me.Q売上出庫明細抽出DataGridView.TabIndex = 31
        '
        '出庫商品コードDataGridViewTextBoxColumn
        '
        Me.出庫商品コードDataGridViewTextBoxColumn.DataPropertyName = "出庫商品コード"
        Me.出庫商品コードDataGridViewTextBoxColumn.HeaderText = "商品コード"
        Me.出庫商品コードDataGridViewTextBoxColumn.Name = "出庫商品コードDataGridViewTextBoxColumn"
        Me.出庫商品コードDataGridViewTextBoxColumn.ReadOnly = True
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
        '標準価格DataGridViewTextBoxColumn
        '
        Me.標準価格DataGridViewTextBoxColumn.DataPropertyName = "標準価格"
        Me.標準価格DataGridViewTextBoxColumn.HeaderText = "標準価格"
        Me.標準価格DataGridViewTextBoxColumn.Name = "標準価格DataGridViewTextBoxColumn"
        Me.標準価格DataGridViewTextBoxColumn.ReadOnly = True
        '
        '売上掛け率DataGridViewTextBoxColumn
        '
        Me.売上掛け率DataGridViewTextBoxColumn.DataPropertyName = "売上掛け率"
        Me.売上掛け率DataGridViewTextBoxColumn.HeaderText = "掛け率"
        Me.売上掛け率DataGridViewTextBoxColumn.Name = "売上掛け率DataGridViewTextBoxColumn"
        Me.売上掛け率DataGridViewTextBoxColumn.ReadOnly = True
        Me.売上掛け率DataGridViewTextBoxColumn.Width = 60
        '
        '販売価格DataGridViewTextBoxColumn
        '
        Me.販売価格DataGridViewTextBoxColumn.DataPropertyName = "販売価格"
        Me.販売価格DataGridViewTextBoxColumn.HeaderText = "販売価格"
        Me.販売価格DataGridViewTextBoxColumn.Name = "販売価格DataGridViewTextBoxColumn"
        Me.販売価格DataGridViewTextBoxColumn.ReadOnly = True
        '
        '出庫数量DataGridViewTextBoxColumn
        '
        Me.出庫数量DataGridViewTextBoxColumn.DataPropertyName = "出庫数量"
        Me.出庫数量DataGridViewTextBoxColumn.HeaderText = "数量"
        Me.出庫数量DataGridViewTextBoxColumn.Name = "出庫数量DataGridViewTextBoxColumn"
        Me.出庫数量DataGridViewTextBoxColumn.ReadOnly = True
        Me.出庫数量DataGridViewTextBoxColumn.Width = 60
        '
        '売上合計DataGridViewTextBoxColumn
        '
        Me.売上合計DataGridViewTextBoxColumn.DataPropertyName = "売上合計"
        Me.売上合計DataGridViewTextBoxColumn.HeaderText = "売上合計"
        Me.売上合計DataGridViewTextBoxColumn.Name = "売上合計DataGridViewTextBoxColumn"
        Me.売上合計DataGridViewTextBoxColumn.ReadOnly = True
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
        Me.開くButton.Location = New System.Drawing.Point(20, 655)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(80, 27)
        Me.開くButton.TabIndex = 32
        Me.開くButton.Text = "開く"
        Me.開くButton.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(伝票番号Label1)
        Me.TabPage2.Controls.Add(Me.伝票番号TextBox)
        Me.TabPage2.Controls.Add(明細番号Label)
        Me.TabPage2.Controls.Add(Me.明細番号TextBox)
        Me.TabPage2.Controls.Add(分類コードLabel)
        Me.TabPage2.Controls.Add(Me.分類コードComboBox)
        Me.TabPage2.Controls.Add(Me.分類名TextBox)
        Me.TabPage2.Controls.Add(商品コードLabel)
        Me.TabPage2.Controls.Add(Me.商品抽出ComboBox)
        Me.TabPage2.Controls.Add(Me.商品名TextBox)
        Me.TabPage2.Controls.Add(標準価格Label)
        Me.TabPage2.Controls.Add(Me.標準価格TextBoxダミー)
        Me.TabPage2.Controls.Add(Me.標準価格TextBox)
        Me.TabPage2.Controls.Add(掛け率Label)
        Me.TabPage2.Controls.Add(Me.掛け率ComboBox)
        Me.TabPage2.Controls.Add(販売価格Label)
        Me.TabPage2.Controls.Add(Me.販売価格TextBoxダミー)
        Me.TabPage2.Controls.Add(Me.販売価格TextBox)
        Me.TabPage2.Controls.Add(出庫数量Label)
        Me.TabPage2.Controls.Add(Me.出庫数量ComboBox)
        Me.TabPage2.Controls.Add(売上合計Label)
        Me.TabPage2.Controls.Add(Me.売上合計TextBox)
        Me.TabPage2.Controls.Add(Me.新規登録Button2)
        Me.TabPage2.Controls.Add(Me.変更Button2)
        Me.TabPage2.Controls.Add(Me.削除Button2)
        Me.TabPage2.Controls.Add(Me.クリアButton2)
        Me.TabPage2.Controls.Add(Me.T入庫出庫明細データDataGridView)
        Me.TabPage2.Controls.Add(Me.選択行TextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1250, 726)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "売上明細"
        Me.TabPage2.UseVisualStyleBackColor = True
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
        Me.伝票番号TextBox.TabIndex = 1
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
        Me.明細番号TextBox.TabIndex = 2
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
        Me.分類コードComboBox.TabIndex = 3
        '
        '分類名TextBox
        '
        Me.分類名TextBox.Location = New System.Drawing.Point(236, 49)
        Me.分類名TextBox.Name = "分類名TextBox"
        Me.分類名TextBox.ReadOnly = True
        Me.分類名TextBox.Size = New System.Drawing.Size(200, 22)
        Me.分類名TextBox.TabIndex = 4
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
        Me.商品抽出ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫明細データBindingSource, "出庫商品コード", True))
        Me.商品抽出ComboBox.DisplayMember = "商品コード"
        Me.商品抽出ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.商品抽出ComboBox.DropDownWidth = 350
        Me.商品抽出ComboBox.FormattingEnabled = True
        Me.商品抽出ComboBox.Location = New System.Drawing.Point(130, 81)
        Me.商品抽出ComboBox.MaxDropDownItems = 32
        Me.商品抽出ComboBox.Name = "商品抽出ComboBox"
        Me.商品抽出ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.商品抽出ComboBox.TabIndex = 5
        '
        '商品名TextBox
        '
        Me.商品名TextBox.Location = New System.Drawing.Point(236, 81)
        Me.商品名TextBox.Name = "商品名TextBox"
        Me.商品名TextBox.ReadOnly = True
        Me.商品名TextBox.Size = New System.Drawing.Size(300, 22)
        Me.商品名TextBox.TabIndex = 6
        '
        '標準価格Label
        '
        標準価格Label.AutoSize = True
        標準価格Label.ForeColor = System.Drawing.Color.Blue
        標準価格Label.Location = New System.Drawing.Point(20, 116)
        標準価格Label.Name = "標準価格Label"
        標準価格Label.Text = "標準価格:"
        '
        '標準価格TextBoxダミー
        '
        Me.標準価格TextBoxダミー.Location = New System.Drawing.Point(130, 113)
        Me.標準価格TextBoxダミー.Name = "標準価格TextBoxダミー"
        Me.標準価格TextBoxダミー.ReadOnly = True
        Me.標準価格TextBoxダミー.Size = New System.Drawing.Size(100, 22)
        Me.標準価格TextBoxダミー.TabIndex = 7
        Me.標準価格TextBoxダミー.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '標準価格TextBox
        '
        Me.標準価格TextBox.Location = New System.Drawing.Point(236, 113)
        Me.標準価格TextBox.Name = "標準価格TextBox"
        Me.標準価格TextBox.Size = New System.Drawing.Size(100, 22)
        Me.標準価格TextBox.TabIndex = 8
        Me.標準価格TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '掛け率Label
        '
        掛け率Label.AutoSize = True
        掛け率Label.ForeColor = System.Drawing.Color.Blue
        掛け率Label.Location = New System.Drawing.Point(20, 148)
        掛け率Label.Name = "掛け率Label"
        掛け率Label.Text = "掛け率:"
        '
        '掛け率ComboBox
        '
        Me.掛け率ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫明細データBindingSource, "売上掛け率", True))
        Me.掛け率ComboBox.DataSource = Me.Q掛け率マスターコンボBindingSource
        Me.掛け率ComboBox.DisplayMember = "掛け率"
        Me.掛け率ComboBox.FormattingEnabled = True
        Me.掛け率ComboBox.Location = New System.Drawing.Point(130, 145)
        Me.掛け率ComboBox.MaxDropDownItems = 32
        Me.掛け率ComboBox.Name = "掛け率ComboBox"
        Me.掛け率ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.掛け率ComboBox.TabIndex = 9
        '
        '販売価格Label
        '
        販売価格Label.AutoSize = True
        販売価格Label.ForeColor = System.Drawing.Color.Blue
        販売価格Label.Location = New System.Drawing.Point(20, 180)
        販売価格Label.Name = "販売価格Label"
        販売価格Label.Text = "販売価格:"
        '
        '販売価格TextBoxダミー
        '
        Me.販売価格TextBoxダミー.Location = New System.Drawing.Point(130, 177)
        Me.販売価格TextBoxダミー.Name = "販売価格TextBoxダミー"
        Me.販売価格TextBoxダミー.Size = New System.Drawing.Size(100, 22)
        Me.販売価格TextBoxダミー.TabIndex = 10
        Me.販売価格TextBoxダミー.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '販売価格TextBox
        '
        Me.販売価格TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫明細データBindingSource, "販売価格", True))
        Me.販売価格TextBox.Location = New System.Drawing.Point(236, 177)
        Me.販売価格TextBox.Name = "販売価格TextBox"
        Me.販売価格TextBox.ReadOnly = True
        Me.販売価格TextBox.Size = New System.Drawing.Size(100, 22)
        Me.販売価格TextBox.TabIndex = 11
        Me.販売価格TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出庫数量Label
        '
        出庫数量Label.AutoSize = True
        出庫数量Label.ForeColor = System.Drawing.Color.Blue
        出庫数量Label.Location = New System.Drawing.Point(20, 212)
        出庫数量Label.Name = "出庫数量Label"
        出庫数量Label.Text = "出庫数量:"
        '
        '出庫数量ComboBox
        '
        Me.出庫数量ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入庫出庫明細データBindingSource, "出庫数量", True))
        Me.出庫数量ComboBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.出庫数量ComboBox.FormattingEnabled = True
        Me.出庫数量ComboBox.Location = New System.Drawing.Point(130, 209)
        Me.出庫数量ComboBox.MaxDropDownItems = 32
        Me.出庫数量ComboBox.Name = "出庫数量ComboBox"
        Me.出庫数量ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.出庫数量ComboBox.TabIndex = 12
        '
        '売上合計Label
        '
        売上合計Label.AutoSize = True
        売上合計Label.ForeColor = System.Drawing.Color.Blue
        売上合計Label.Location = New System.Drawing.Point(20, 244)
        売上合計Label.Name = "売上合計Label"
        売上合計Label.Text = "売上合計:"
        '
        '売上合計TextBox
        '
        Me.売上合計TextBox.Location = New System.Drawing.Point(130, 241)
        Me.売上合計TextBox.Name = "売上合計TextBox"
        Me.売上合計TextBox.ReadOnly = True
        Me.売上合計TextBox.Size = New System.Drawing.Size(100, 22)
        Me.売上合計TextBox.TabIndex = 13
        Me.売上合計TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '新規登録Button2
        '
        Me.新規登録Button2.ForeColor = System.Drawing.Color.Blue
        Me.新規登録Button2.Location = New System.Drawing.Point(130, 280)
        Me.新規登録Button2.Name = "新規登録Button2"
        Me.新規登録Button2.Size = New System.Drawing.Size(90, 27)
        Me.新規登録Button2.TabIndex = 14
        Me.新規登録Button2.Text = "新規登録"
        Me.新規登録Button2.UseVisualStyleBackColor = True
        '
        '変更Button2
        '
        Me.変更Button2.ForeColor = System.Drawing.Color.Blue
        Me.変更Button2.Location = New System.Drawing.Point(226, 280)
        Me.変更Button2.Name = "変更Button2"
        Me.変更Button2.Size = New System.Drawing.Size(90, 27)
        Me.変更Button2.TabIndex = 15
        Me.変更Button2.Text = "変更"
        Me.変更Button2.UseVisualStyleBackColor = True
        '
        '削除Button2
        '
        Me.削除Button2.ForeColor = System.Drawing.Color.Blue
        Me.削除Button2.Location = New System.Drawing.Point(322, 280)
        Me.削除Button2.Name = "削除Button2"
        Me.削除Button2.Size = New System.Drawing.Size(90, 27)
        Me.削除Button2.TabIndex = 16
        Me.削除Button2.Text = "削除"
        Me.削除Button2.UseVisualStyleBackColor = True
        '
        'クリアButton2
        '
        Me.クリアButton2.ForeColor = System.Drawing.Color.Blue
        Me.クリアButton2.Location = New System.Drawing.Point(418, 280)
        Me.クリアButton2.Name = "クリアButton2"
        Me.クリアButton2.Size = New System.Drawing.Size(90, 27)
        Me.クリアButton2.TabIndex = 17
        Me.クリアButton2.Text = "クリア"
        Me.クリアButton2.UseVisualStyleBackColor = True
        '
        'T入庫出庫明細データDataGridView
        '
        Me.T入庫出庫明細データDataGridView.AllowUserToAddRows = False
        Me.T入庫出庫明細データDataGridView.AutoGenerateColumns = False
        Me.T入庫出庫明細データDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T入庫出庫明細データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.伝票番号DataGridViewTextBoxColumn1, Me.明細番号DataGridViewTextBoxColumn1, Me.出庫商品コードDataGridViewTextBoxColumn1, Me.売上掛け率DataGridViewTextBoxColumn1, Me.販売価格DataGridViewTextBoxColumn1, Me.出庫数量DataGridViewTextBoxColumn1})
        Me.T入庫出庫明細データDataGridView.DataSource = Me.T入庫出庫明細データBindingSource
        Me.T入庫出庫明細データDataGridView.Location = New System.Drawing.Point(20, 320)
        Me.T入庫出庫明細データDataGridView.Name = "T入庫出庫明細データDataGridView"
        Me.T入庫出庫明細データDataGridView.ReadOnly = True
        Me.T入庫出庫明細データDataGridView.RowHeadersWidth = 30
        Me.T入庫出庫明細データDataGridView.RowTemplate.Height = 24
        Me.T入庫出庫明細データDataGridView.Size = New System.Drawing.Size(1190, 320)
        Me.T入庫出庫明細データDataGridView.TabIndex = 18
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
        '出庫商品コードDataGridViewTextBoxColumn1
        '
        Me.出庫商品コードDataGridViewTextBoxColumn1.DataPropertyName = "出庫商品コード"
        Me.出庫商品コードDataGridViewTextBoxColumn1.HeaderText = "商品コード"
        Me.出庫商品コードDataGridViewTextBoxColumn1.Name = "出庫商品コードDataGridViewTextBoxColumn1"
        Me.出庫商品コードDataGridViewTextBoxColumn1.ReadOnly = True
        '
        '売上掛け率DataGridViewTextBoxColumn1
        '
        Me.売上掛け率DataGridViewTextBoxColumn1.DataPropertyName = "売上掛け率"
        Me.売上掛け率DataGridViewTextBoxColumn1.HeaderText = "掛け率"
        Me.売上掛け率DataGridViewTextBoxColumn1.Name = "売上掛け率DataGridViewTextBoxColumn1"
        Me.売上掛け率DataGridViewTextBoxColumn1.ReadOnly = True
        '
        '販売価格DataGridViewTextBoxColumn1
        '
        Me.販売価格DataGridViewTextBoxColumn1.DataPropertyName = "販売価格"
        Me.販売価格DataGridViewTextBoxColumn1.HeaderText = "販売価格"
        Me.販売価格DataGridViewTextBoxColumn1.Name = "販売価格DataGridViewTextBoxColumn1"
        Me.販売価格DataGridViewTextBoxColumn1.ReadOnly = True
        '
        '出庫数量DataGridViewTextBoxColumn1
        '
        Me.出庫数量DataGridViewTextBoxColumn1.DataPropertyName = "出庫数量"
        Me.出庫数量DataGridViewTextBoxColumn1.HeaderText = "出庫数量"
        Me.出庫数量DataGridViewTextBoxColumn1.Name = "出庫数量DataGridViewTextBoxColumn1"
        Me.出庫数量DataGridViewTextBoxColumn1.ReadOnly = True
        '
        '選択行TextBox
        '
        Me.選択行TextBox.Visible = False
        Me.選択行TextBox.Location = New System.Drawing.Point(20, 655)
        Me.選択行TextBox.Name = "選択行TextBox"
        Me.選択行TextBox.Size = New System.Drawing.Size(94, 22)
        Me.選択行TextBox.TabIndex = 19
        '
        '分類コードToolStripTextBox
        '
        Me.分類コードToolStripTextBox.Name = "分類コードToolStripTextBox"
        '
        '売上出庫伝票
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.タブインデックス)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.新規登録Button)
        Me.Controls.Add(Me.クリアButton)
        Me.Controls.Add(Me.変更Button)
        Me.Controls.Add(Me.削除Button)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.最初へButton)
        Me.Controls.Add(Me.前へButton)
        Me.Controls.Add(Me.次へButton)
        Me.Controls.Add(Me.最後へButton)
        Me.Controls.Add(Me.仕入伝票Button)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Name = "売上出庫伝票"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "売上出庫伝票"
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入庫出庫伝票データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入庫出庫明細データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q売上出庫伝票BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q取引先マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q納品先マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q担当者マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T消費税率マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q掛け率マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q分類マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q売上出庫明細抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q売上出庫伝票合計抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q売上最終コードBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.タブインデックス.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Q売上出庫明細抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入庫出庫明細データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
