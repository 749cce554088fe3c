<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 仕入入庫明細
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.__VisualBasic汎用売上帳_SQLDataSet = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet()
        Me.T入庫出庫明細データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T入庫出庫明細データTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T入庫出庫明細データTableAdapter()
        Me.T商品マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T商品マスターTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T商品マスターTableAdapter()
        Me.TableAdapterManager = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T分類マスターTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T分類マスターTableAdapter()
        Me.T分類マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q仕入入庫明細BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q仕入入庫明細TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q仕入入庫明細TableAdapter()
        Me.Q仕入入庫明細DataGridView = New System.Windows.Forms.DataGridView()
        Me.伝票番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.仕入日付DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入庫商品コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.商品名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.分類コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.分類名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.仕入価格DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入庫数量DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.仕入合計DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入庫チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.明細番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T入庫出庫明細データDataGridView = New System.Windows.Forms.DataGridView()
        Me.伝票番号DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細番号DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入庫商品コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入庫数量DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入庫チェックDataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.仕入価格DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出庫商品コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出庫数量DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出庫チェックDataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.販売価格DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上掛け率DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.選択行TextBox = New System.Windows.Forms.TextBox()
        Me.抽出Button = New System.Windows.Forms.Button()
        Me.抽出解除Button = New System.Windows.Forms.Button()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.クリアButton = New System.Windows.Forms.Button()
        Me.変更Button = New System.Windows.Forms.Button()
        Me.削除Button = New System.Windows.Forms.Button()
        Me.新規登録Button = New System.Windows.Forms.Button()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.仕入伝票Button = New System.Windows.Forms.Button()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.続柄ComboBox = New System.Windows.Forms.ComboBox()
        Me.年齢TextBox = New System.Windows.Forms.TextBox()
        Me.扶養義務の有無ComboBox = New System.Windows.Forms.ComboBox()
        Me.年月日TextBox = New System.Windows.Forms.TextBox()
        Me.社員番号ComboBox = New System.Windows.Forms.ComboBox()
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件数Label = New System.Windows.Forms.Label()
        Me.家族生年月日TextBox = New System.Windows.Forms.TextBox()
        Me.氏名TextBox = New System.Windows.Forms.TextBox()
        Me.家族氏名TextBox = New System.Windows.Forms.TextBox()
        Me.家族氏名フリガナTextBox = New System.Windows.Forms.TextBox()
        Me.抽出ComboBox2 = New System.Windows.Forms.TextBox()
        Me.抽出条件Label = New System.Windows.Forms.Label()
        Me.抽出ComboBox = New System.Windows.Forms.ComboBox()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入庫出庫明細データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T商品マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T分類マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q仕入入庫明細BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q仕入入庫明細DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入庫出庫明細データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '__VisualBasic汎用売上帳_SQLDataSet
        '
        Me.__VisualBasic汎用売上帳_SQLDataSet.DataSetName = "__VisualBasic汎用売上帳_SQLDataSet"
        Me.__VisualBasic汎用売上帳_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'T商品マスターBindingSource
        '
        Me.T商品マスターBindingSource.DataMember = "T商品マスター"
        Me.T商品マスターBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'T商品マスターTableAdapter
        '
        Me.T商品マスターTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.GINKOUTableAdapter = Nothing
        Me.TableAdapterManager.SITENTableAdapter = Nothing
        Me.TableAdapterManager.Tテーブル名TableAdapter = Nothing
        Me.TableAdapterManager.T会社情報TableAdapter = Nothing
        Me.TableAdapterManager.T入庫出庫伝票データTableAdapter = Nothing
        Me.TableAdapterManager.T入庫出庫明細データTableAdapter = Me.T入庫出庫明細データTableAdapter
        Me.TableAdapterManager.T分類マスターTableAdapter = Me.T分類マスターTableAdapter
        Me.TableAdapterManager.T取引先マスターTableAdapter = Nothing
        Me.TableAdapterManager.T口座種別TableAdapter = Nothing
        Me.TableAdapterManager.T商品マスターTableAdapter = Me.T商品マスターTableAdapter
        Me.TableAdapterManager.T抽出TableAdapter = Nothing
        Me.TableAdapterManager.T担当者マスターTableAdapter = Nothing
        Me.TableAdapterManager.T掛け率マスターTableAdapter = Nothing
        Me.TableAdapterManager.T消費税率マスターTableAdapter = Nothing
        Me.TableAdapterManager.T通信文TableAdapter = Nothing
        Me.TableAdapterManager.T部署マスターTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'T分類マスターTableAdapter
        '
        Me.T分類マスターTableAdapter.ClearBeforeFill = True
        '
        'T分類マスターBindingSource
        '
        Me.T分類マスターBindingSource.DataMember = "T分類マスター"
        Me.T分類マスターBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q仕入入庫明細BindingSource
        '
        Me.Q仕入入庫明細BindingSource.DataMember = "Q仕入入庫明細"
        Me.Q仕入入庫明細BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q仕入入庫明細TableAdapter
        '
        Me.Q仕入入庫明細TableAdapter.ClearBeforeFill = True
        '
        'Q仕入入庫明細DataGridView
        '
        Me.Q仕入入庫明細DataGridView.AllowUserToAddRows = False
        Me.Q仕入入庫明細DataGridView.AutoGenerateColumns = False
        Me.Q仕入入庫明細DataGridView.ColumnHeadersHeight = 29
        Me.Q仕入入庫明細DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.伝票番号DataGridViewTextBoxColumn, Me.仕入日付DataGridViewTextBoxColumn, Me.入庫商品コードDataGridViewTextBoxColumn, Me.商品名DataGridViewTextBoxColumn, Me.分類コードDataGridViewTextBoxColumn, Me.分類名DataGridViewTextBoxColumn, Me.仕入価格DataGridViewTextBoxColumn, Me.入庫数量DataGridViewTextBoxColumn, Me.仕入合計DataGridViewTextBoxColumn, Me.入庫チェックDataGridViewCheckBoxColumn, Me.明細番号DataGridViewTextBoxColumn})
        Me.Q仕入入庫明細DataGridView.DataSource = Me.Q仕入入庫明細BindingSource
        Me.Q仕入入庫明細DataGridView.Location = New System.Drawing.Point(28, 119)
        Me.Q仕入入庫明細DataGridView.Name = "Q仕入入庫明細DataGridView"
        Me.Q仕入入庫明細DataGridView.RowHeadersWidth = 30
        Me.Q仕入入庫明細DataGridView.RowTemplate.Height = 24
        Me.Q仕入入庫明細DataGridView.Size = New System.Drawing.Size(1229, 239)
        Me.Q仕入入庫明細DataGridView.TabIndex = 2
        '
        '伝票番号DataGridViewTextBoxColumn
        '
        Me.伝票番号DataGridViewTextBoxColumn.DataPropertyName = "伝票番号"
        Me.伝票番号DataGridViewTextBoxColumn.HeaderText = "伝票番号"
        Me.伝票番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.伝票番号DataGridViewTextBoxColumn.Name = "伝票番号DataGridViewTextBoxColumn"
        Me.伝票番号DataGridViewTextBoxColumn.Width = 60
        '
        '仕入日付DataGridViewTextBoxColumn
        '
        Me.仕入日付DataGridViewTextBoxColumn.DataPropertyName = "仕入日付"
        Me.仕入日付DataGridViewTextBoxColumn.HeaderText = "仕入日付"
        Me.仕入日付DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.仕入日付DataGridViewTextBoxColumn.Name = "仕入日付DataGridViewTextBoxColumn"
        Me.仕入日付DataGridViewTextBoxColumn.Width = 80
        '
        '入庫商品コードDataGridViewTextBoxColumn
        '
        Me.入庫商品コードDataGridViewTextBoxColumn.DataPropertyName = "入庫商品コード"
        Me.入庫商品コードDataGridViewTextBoxColumn.HeaderText = "商品コード"
        Me.入庫商品コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入庫商品コードDataGridViewTextBoxColumn.Name = "入庫商品コードDataGridViewTextBoxColumn"
        Me.入庫商品コードDataGridViewTextBoxColumn.Width = 55
        '
        '商品名DataGridViewTextBoxColumn
        '
        Me.商品名DataGridViewTextBoxColumn.DataPropertyName = "商品名"
        Me.商品名DataGridViewTextBoxColumn.HeaderText = "商品名"
        Me.商品名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.商品名DataGridViewTextBoxColumn.Name = "商品名DataGridViewTextBoxColumn"
        Me.商品名DataGridViewTextBoxColumn.Width = 250
        '
        '分類コードDataGridViewTextBoxColumn
        '
        Me.分類コードDataGridViewTextBoxColumn.DataPropertyName = "分類コード"
        Me.分類コードDataGridViewTextBoxColumn.HeaderText = "分類コード"
        Me.分類コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.分類コードDataGridViewTextBoxColumn.Name = "分類コードDataGridViewTextBoxColumn"
        Me.分類コードDataGridViewTextBoxColumn.Visible = False
        Me.分類コードDataGridViewTextBoxColumn.Width = 80
        '
        '分類名DataGridViewTextBoxColumn
        '
        Me.分類名DataGridViewTextBoxColumn.DataPropertyName = "分類名"
        Me.分類名DataGridViewTextBoxColumn.HeaderText = "分類名"
        Me.分類名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.分類名DataGridViewTextBoxColumn.Name = "分類名DataGridViewTextBoxColumn"
        Me.分類名DataGridViewTextBoxColumn.Width = 150
        '
        '仕入価格DataGridViewTextBoxColumn
        '
        Me.仕入価格DataGridViewTextBoxColumn.DataPropertyName = "仕入価格"
        Me.仕入価格DataGridViewTextBoxColumn.HeaderText = "仕入価格"
        Me.仕入価格DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.仕入価格DataGridViewTextBoxColumn.Name = "仕入価格DataGridViewTextBoxColumn"
        Me.仕入価格DataGridViewTextBoxColumn.Width = 65
        '
        '入庫数量DataGridViewTextBoxColumn
        '
        Me.入庫数量DataGridViewTextBoxColumn.DataPropertyName = "入庫数量"
        Me.入庫数量DataGridViewTextBoxColumn.HeaderText = "数量"
        Me.入庫数量DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入庫数量DataGridViewTextBoxColumn.Name = "入庫数量DataGridViewTextBoxColumn"
        Me.入庫数量DataGridViewTextBoxColumn.Width = 40
        '
        '仕入合計DataGridViewTextBoxColumn
        '
        Me.仕入合計DataGridViewTextBoxColumn.DataPropertyName = "仕入合計"
        Me.仕入合計DataGridViewTextBoxColumn.HeaderText = "仕入合計"
        Me.仕入合計DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.仕入合計DataGridViewTextBoxColumn.Name = "仕入合計DataGridViewTextBoxColumn"
        Me.仕入合計DataGridViewTextBoxColumn.ReadOnly = True
        Me.仕入合計DataGridViewTextBoxColumn.Width = 65
        '
        '入庫チェックDataGridViewCheckBoxColumn
        '
        Me.入庫チェックDataGridViewCheckBoxColumn.DataPropertyName = "入庫チェック"
        Me.入庫チェックDataGridViewCheckBoxColumn.HeaderText = "入庫チェック"
        Me.入庫チェックDataGridViewCheckBoxColumn.MinimumWidth = 6
        Me.入庫チェックDataGridViewCheckBoxColumn.Name = "入庫チェックDataGridViewCheckBoxColumn"
        Me.入庫チェックDataGridViewCheckBoxColumn.Visible = False
        Me.入庫チェックDataGridViewCheckBoxColumn.Width = 125
        '
        '明細番号DataGridViewTextBoxColumn
        '
        Me.明細番号DataGridViewTextBoxColumn.DataPropertyName = "明細番号"
        Me.明細番号DataGridViewTextBoxColumn.HeaderText = "明細番号"
        Me.明細番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.明細番号DataGridViewTextBoxColumn.Name = "明細番号DataGridViewTextBoxColumn"
        Me.明細番号DataGridViewTextBoxColumn.Visible = False
        Me.明細番号DataGridViewTextBoxColumn.Width = 125
        '
        'T入庫出庫明細データDataGridView
        '
        Me.T入庫出庫明細データDataGridView.AllowUserToAddRows = False
        Me.T入庫出庫明細データDataGridView.AutoGenerateColumns = False
        Me.T入庫出庫明細データDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T入庫出庫明細データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.伝票番号DataGridViewTextBoxColumn2, Me.明細番号DataGridViewTextBoxColumn2, Me.入庫商品コードDataGridViewTextBoxColumn2, Me.入庫数量DataGridViewTextBoxColumn2, Me.入庫チェックDataGridViewCheckBoxColumn2, Me.仕入価格DataGridViewTextBoxColumn2, Me.出庫商品コードDataGridViewTextBoxColumn2, Me.出庫数量DataGridViewTextBoxColumn2, Me.出庫チェックDataGridViewCheckBoxColumn2, Me.販売価格DataGridViewTextBoxColumn2, Me.売上掛け率DataGridViewTextBoxColumn2})
        Me.T入庫出庫明細データDataGridView.DataSource = Me.T入庫出庫明細データBindingSource
        Me.T入庫出庫明細データDataGridView.Location = New System.Drawing.Point(28, 396)
        Me.T入庫出庫明細データDataGridView.Name = "T入庫出庫明細データDataGridView"
        Me.T入庫出庫明細データDataGridView.RowHeadersWidth = 51
        Me.T入庫出庫明細データDataGridView.RowTemplate.Height = 24
        Me.T入庫出庫明細データDataGridView.Size = New System.Drawing.Size(1229, 403)
        Me.T入庫出庫明細データDataGridView.TabIndex = 2
        '
        '伝票番号DataGridViewTextBoxColumn2
        '
        Me.伝票番号DataGridViewTextBoxColumn2.DataPropertyName = "伝票番号"
        Me.伝票番号DataGridViewTextBoxColumn2.HeaderText = "伝票番号"
        Me.伝票番号DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.伝票番号DataGridViewTextBoxColumn2.Name = "伝票番号DataGridViewTextBoxColumn2"
        Me.伝票番号DataGridViewTextBoxColumn2.Width = 125
        '
        '明細番号DataGridViewTextBoxColumn2
        '
        Me.明細番号DataGridViewTextBoxColumn2.DataPropertyName = "明細番号"
        Me.明細番号DataGridViewTextBoxColumn2.HeaderText = "明細番号"
        Me.明細番号DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.明細番号DataGridViewTextBoxColumn2.Name = "明細番号DataGridViewTextBoxColumn2"
        Me.明細番号DataGridViewTextBoxColumn2.ReadOnly = True
        Me.明細番号DataGridViewTextBoxColumn2.Width = 125
        '
        '入庫商品コードDataGridViewTextBoxColumn2
        '
        Me.入庫商品コードDataGridViewTextBoxColumn2.DataPropertyName = "入庫商品コード"
        Me.入庫商品コードDataGridViewTextBoxColumn2.HeaderText = "入庫商品コード"
        Me.入庫商品コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.入庫商品コードDataGridViewTextBoxColumn2.Name = "入庫商品コードDataGridViewTextBoxColumn2"
        Me.入庫商品コードDataGridViewTextBoxColumn2.Width = 125
        '
        '入庫数量DataGridViewTextBoxColumn2
        '
        Me.入庫数量DataGridViewTextBoxColumn2.DataPropertyName = "入庫数量"
        Me.入庫数量DataGridViewTextBoxColumn2.HeaderText = "入庫数量"
        Me.入庫数量DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.入庫数量DataGridViewTextBoxColumn2.Name = "入庫数量DataGridViewTextBoxColumn2"
        Me.入庫数量DataGridViewTextBoxColumn2.Width = 125
        '
        '入庫チェックDataGridViewCheckBoxColumn2
        '
        Me.入庫チェックDataGridViewCheckBoxColumn2.DataPropertyName = "入庫チェック"
        Me.入庫チェックDataGridViewCheckBoxColumn2.HeaderText = "入庫チェック"
        Me.入庫チェックDataGridViewCheckBoxColumn2.MinimumWidth = 6
        Me.入庫チェックDataGridViewCheckBoxColumn2.Name = "入庫チェックDataGridViewCheckBoxColumn2"
        Me.入庫チェックDataGridViewCheckBoxColumn2.Width = 125
        '
        '仕入価格DataGridViewTextBoxColumn2
        '
        Me.仕入価格DataGridViewTextBoxColumn2.DataPropertyName = "仕入価格"
        Me.仕入価格DataGridViewTextBoxColumn2.HeaderText = "仕入価格"
        Me.仕入価格DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.仕入価格DataGridViewTextBoxColumn2.Name = "仕入価格DataGridViewTextBoxColumn2"
        Me.仕入価格DataGridViewTextBoxColumn2.Width = 125
        '
        '出庫商品コードDataGridViewTextBoxColumn2
        '
        Me.出庫商品コードDataGridViewTextBoxColumn2.DataPropertyName = "出庫商品コード"
        Me.出庫商品コードDataGridViewTextBoxColumn2.HeaderText = "出庫商品コード"
        Me.出庫商品コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.出庫商品コードDataGridViewTextBoxColumn2.Name = "出庫商品コードDataGridViewTextBoxColumn2"
        Me.出庫商品コードDataGridViewTextBoxColumn2.Width = 125
        '
        '出庫数量DataGridViewTextBoxColumn2
        '
        Me.出庫数量DataGridViewTextBoxColumn2.DataPropertyName = "出庫数量"
        Me.出庫数量DataGridViewTextBoxColumn2.HeaderText = "出庫数量"
        Me.出庫数量DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.出庫数量DataGridViewTextBoxColumn2.Name = "出庫数量DataGridViewTextBoxColumn2"
        Me.出庫数量DataGridViewTextBoxColumn2.Width = 125
        '
        '出庫チェックDataGridViewCheckBoxColumn2
        '
        Me.出庫チェックDataGridViewCheckBoxColumn2.DataPropertyName = "出庫チェック"
        Me.出庫チェックDataGridViewCheckBoxColumn2.HeaderText = "出庫チェック"
        Me.出庫チェックDataGridViewCheckBoxColumn2.MinimumWidth = 6
        Me.出庫チェックDataGridViewCheckBoxColumn2.Name = "出庫チェックDataGridViewCheckBoxColumn2"
        Me.出庫チェックDataGridViewCheckBoxColumn2.Width = 125
        '
        '販売価格DataGridViewTextBoxColumn2
        '
        Me.販売価格DataGridViewTextBoxColumn2.DataPropertyName = "販売価格"
        Me.販売価格DataGridViewTextBoxColumn2.HeaderText = "販売価格"
        Me.販売価格DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.販売価格DataGridViewTextBoxColumn2.Name = "販売価格DataGridViewTextBoxColumn2"
        Me.販売価格DataGridViewTextBoxColumn2.Width = 125
        '
        '売上掛け率DataGridViewTextBoxColumn2
        '
        Me.売上掛け率DataGridViewTextBoxColumn2.DataPropertyName = "売上掛け率"
        Me.売上掛け率DataGridViewTextBoxColumn2.HeaderText = "売上掛け率"
        Me.売上掛け率DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.売上掛け率DataGridViewTextBoxColumn2.Name = "売上掛け率DataGridViewTextBoxColumn2"
        Me.売上掛け率DataGridViewTextBoxColumn2.Width = 125
        '
        '選択行TextBox
        '
        Me.選択行TextBox.Location = New System.Drawing.Point(28, 805)
        Me.選択行TextBox.Name = "選択行TextBox"
        Me.選択行TextBox.Size = New System.Drawing.Size(94, 22)
        Me.選択行TextBox.TabIndex = 3
        '
        '抽出Button
        '
        Me.抽出Button.ForeColor = System.Drawing.Color.Blue
        Me.抽出Button.Location = New System.Drawing.Point(875, 12)
        Me.抽出Button.Name = "抽出Button"
        Me.抽出Button.Size = New System.Drawing.Size(90, 30)
        Me.抽出Button.TabIndex = 962
        Me.抽出Button.Text = "抽出"
        Me.抽出Button.UseVisualStyleBackColor = True
        '
        '抽出解除Button
        '
        Me.抽出解除Button.ForeColor = System.Drawing.Color.Blue
        Me.抽出解除Button.Location = New System.Drawing.Point(971, 12)
        Me.抽出解除Button.Name = "抽出解除Button"
        Me.抽出解除Button.Size = New System.Drawing.Size(90, 30)
        Me.抽出解除Button.TabIndex = 961
        Me.抽出解除Button.Text = "抽出解除"
        Me.抽出解除Button.UseVisualStyleBackColor = True
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(438, 45)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 960
        '
        'クリアButton
        '
        Me.クリアButton.ForeColor = System.Drawing.Color.Blue
        Me.クリアButton.Location = New System.Drawing.Point(300, 12)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(90, 30)
        Me.クリアButton.TabIndex = 959
        Me.クリアButton.Text = "クリア"
        Me.クリアButton.UseVisualStyleBackColor = True
        '
        '変更Button
        '
        Me.変更Button.ForeColor = System.Drawing.Color.Blue
        Me.変更Button.Location = New System.Drawing.Point(396, 12)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(90, 30)
        Me.変更Button.TabIndex = 958
        Me.変更Button.Text = "変更"
        Me.変更Button.UseVisualStyleBackColor = True
        '
        '削除Button
        '
        Me.削除Button.ForeColor = System.Drawing.Color.Blue
        Me.削除Button.Location = New System.Drawing.Point(492, 12)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 957
        Me.削除Button.Text = "削除"
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '新規登録Button
        '
        Me.新規登録Button.ForeColor = System.Drawing.Color.Blue
        Me.新規登録Button.Location = New System.Drawing.Point(204, 12)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(90, 30)
        Me.新規登録Button.TabIndex = 956
        Me.新規登録Button.Text = "新規登録"
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        '保存Button
        '
        Me.保存Button.ForeColor = System.Drawing.Color.Blue
        Me.保存Button.Location = New System.Drawing.Point(588, 12)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 955
        Me.保存Button.Text = "保存"
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Blue
        Me.戻るButton.Location = New System.Drawing.Point(1067, 12)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 950
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '仕入伝票Button
        '
        Me.仕入伝票Button.ForeColor = System.Drawing.Color.Blue
        Me.仕入伝票Button.Location = New System.Drawing.Point(779, 12)
        Me.仕入伝票Button.Name = "仕入伝票Button"
        Me.仕入伝票Button.Size = New System.Drawing.Size(90, 30)
        Me.仕入伝票Button.TabIndex = 954
        Me.仕入伝票Button.Text = "仕入伝票"
        Me.仕入伝票Button.UseVisualStyleBackColor = True
        '
        '開くButton
        '
        Me.開くButton.ForeColor = System.Drawing.Color.Blue
        Me.開くButton.Location = New System.Drawing.Point(108, 12)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(90, 30)
        Me.開くButton.TabIndex = 953
        Me.開くButton.Text = "開く"
        Me.開くButton.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.ForeColor = System.Drawing.Color.Blue
        Me.印刷Button.Location = New System.Drawing.Point(684, 12)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(90, 30)
        Me.印刷Button.TabIndex = 952
        Me.印刷Button.Text = "印刷"
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        'メニューButton
        '
        Me.メニューButton.ForeColor = System.Drawing.Color.Blue
        Me.メニューButton.Location = New System.Drawing.Point(12, 12)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(90, 30)
        Me.メニューButton.TabIndex = 951
        Me.メニューButton.Text = "終了"
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        '続柄ComboBox
        '
        Me.続柄ComboBox.DisplayMember = "続柄"
        Me.続柄ComboBox.FormattingEnabled = True
        Me.続柄ComboBox.Location = New System.Drawing.Point(475, 90)
        Me.続柄ComboBox.MaxDropDownItems = 16
        Me.続柄ComboBox.Name = "続柄ComboBox"
        Me.続柄ComboBox.Size = New System.Drawing.Size(75, 23)
        Me.続柄ComboBox.TabIndex = 974
        '
        '年齢TextBox
        '
        Me.年齢TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.年齢TextBox.Location = New System.Drawing.Point(997, 90)
        Me.年齢TextBox.MaxLength = 4
        Me.年齢TextBox.Name = "年齢TextBox"
        Me.年齢TextBox.Size = New System.Drawing.Size(69, 22)
        Me.年齢TextBox.TabIndex = 970
        Me.年齢TextBox.Tag = ""
        '
        '扶養義務の有無ComboBox
        '
        Me.扶養義務の有無ComboBox.DisplayMember = "社員番号"
        Me.扶養義務の有無ComboBox.DropDownWidth = 88
        Me.扶養義務の有無ComboBox.FormattingEnabled = True
        Me.扶養義務の有無ComboBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.扶養義務の有無ComboBox.Items.AddRange(New Object() {"有", "無"})
        Me.扶養義務の有無ComboBox.Location = New System.Drawing.Point(1075, 90)
        Me.扶養義務の有無ComboBox.MaxDropDownItems = 32
        Me.扶養義務の有無ComboBox.Name = "扶養義務の有無ComboBox"
        Me.扶養義務の有無ComboBox.Size = New System.Drawing.Size(157, 23)
        Me.扶養義務の有無ComboBox.TabIndex = 971
        '
        '年月日TextBox
        '
        Me.年月日TextBox.Location = New System.Drawing.Point(369, 90)
        Me.年月日TextBox.MaxLength = 10
        Me.年月日TextBox.Name = "年月日TextBox"
        Me.年月日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.年月日TextBox.TabIndex = 966
        Me.年月日TextBox.Tag = ""
        '
        '社員番号ComboBox
        '
        Me.社員番号ComboBox.DisplayMember = "社員番号"
        Me.社員番号ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.社員番号ComboBox.DropDownWidth = 200
        Me.社員番号ComboBox.FormattingEnabled = True
        Me.社員番号ComboBox.Location = New System.Drawing.Point(95, 90)
        Me.社員番号ComboBox.MaxDropDownItems = 32
        Me.社員番号ComboBox.Name = "社員番号ComboBox"
        Me.社員番号ComboBox.Size = New System.Drawing.Size(102, 23)
        Me.社員番号ComboBox.TabIndex = 964
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(28, 91)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(40, 22)
        Me.件数TextBox.TabIndex = 973
        '
        '件数Label
        '
        Me.件数Label.AutoSize = True
        Me.件数Label.ForeColor = System.Drawing.Color.Blue
        Me.件数Label.Location = New System.Drawing.Point(67, 97)
        Me.件数Label.Name = "件数Label"
        Me.件数Label.Size = New System.Drawing.Size(22, 15)
        Me.件数Label.TabIndex = 972
        Me.件数Label.Text = "件"
        '
        '家族生年月日TextBox
        '
        Me.家族生年月日TextBox.Location = New System.Drawing.Point(889, 90)
        Me.家族生年月日TextBox.MaxLength = 10
        Me.家族生年月日TextBox.Name = "家族生年月日TextBox"
        Me.家族生年月日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.家族生年月日TextBox.TabIndex = 969
        Me.家族生年月日TextBox.Tag = ""
        '
        '氏名TextBox
        '
        Me.氏名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.氏名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.氏名TextBox.Location = New System.Drawing.Point(205, 90)
        Me.氏名TextBox.MaxLength = 0
        Me.氏名TextBox.Name = "氏名TextBox"
        Me.氏名TextBox.Size = New System.Drawing.Size(156, 22)
        Me.氏名TextBox.TabIndex = 965
        Me.氏名TextBox.Tag = ""
        '
        '家族氏名TextBox
        '
        Me.家族氏名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.家族氏名TextBox.Location = New System.Drawing.Point(556, 90)
        Me.家族氏名TextBox.Name = "家族氏名TextBox"
        Me.家族氏名TextBox.Size = New System.Drawing.Size(159, 22)
        Me.家族氏名TextBox.TabIndex = 967
        Me.家族氏名TextBox.Tag = ""
        '
        '家族氏名フリガナTextBox
        '
        Me.家族氏名フリガナTextBox.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.家族氏名フリガナTextBox.Location = New System.Drawing.Point(723, 90)
        Me.家族氏名フリガナTextBox.Name = "家族氏名フリガナTextBox"
        Me.家族氏名フリガナTextBox.Size = New System.Drawing.Size(159, 22)
        Me.家族氏名フリガナTextBox.TabIndex = 968
        Me.家族氏名フリガナTextBox.Tag = ""
        '
        '抽出ComboBox2
        '
        Me.抽出ComboBox2.Location = New System.Drawing.Point(1111, 46)
        Me.抽出ComboBox2.Name = "抽出ComboBox2"
        Me.抽出ComboBox2.Size = New System.Drawing.Size(127, 22)
        Me.抽出ComboBox2.TabIndex = 977
        '
        '抽出条件Label
        '
        Me.抽出条件Label.AutoSize = True
        Me.抽出条件Label.ForeColor = System.Drawing.Color.Blue
        Me.抽出条件Label.Location = New System.Drawing.Point(898, 49)
        Me.抽出条件Label.Name = "抽出条件Label"
        Me.抽出条件Label.Size = New System.Drawing.Size(75, 15)
        Me.抽出条件Label.TabIndex = 976
        Me.抽出条件Label.Text = "抽出条件："
        '
        '抽出ComboBox
        '
        Me.抽出ComboBox.FormattingEnabled = True
        Me.抽出ComboBox.Items.AddRange(New Object() {"社員番号", "社員氏名", "年月日", "続柄", "家族氏名", "家族氏名フリガナ", "家族生年月日", "家族年齢", "扶養義務の有無"})
        Me.抽出ComboBox.Location = New System.Drawing.Point(978, 46)
        Me.抽出ComboBox.MaxDropDownItems = 16
        Me.抽出ComboBox.Name = "抽出ComboBox"
        Me.抽出ComboBox.Size = New System.Drawing.Size(127, 23)
        Me.抽出ComboBox.TabIndex = 975
        '
        '仕入入庫明細
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.Q仕入入庫明細DataGridView)
        Me.Controls.Add(Me.抽出ComboBox2)
        Me.Controls.Add(Me.抽出条件Label)
        Me.Controls.Add(Me.抽出ComboBox)
        Me.Controls.Add(Me.続柄ComboBox)
        Me.Controls.Add(Me.年齢TextBox)
        Me.Controls.Add(Me.扶養義務の有無ComboBox)
        Me.Controls.Add(Me.年月日TextBox)
        Me.Controls.Add(Me.社員番号ComboBox)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件数Label)
        Me.Controls.Add(Me.家族生年月日TextBox)
        Me.Controls.Add(Me.氏名TextBox)
        Me.Controls.Add(Me.家族氏名TextBox)
        Me.Controls.Add(Me.家族氏名フリガナTextBox)
        Me.Controls.Add(Me.抽出Button)
        Me.Controls.Add(Me.抽出解除Button)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.クリアButton)
        Me.Controls.Add(Me.変更Button)
        Me.Controls.Add(Me.削除Button)
        Me.Controls.Add(Me.新規登録Button)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.仕入伝票Button)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.選択行TextBox)
        Me.Controls.Add(Me.T入庫出庫明細データDataGridView)
        Me.Name = "仕入入庫明細"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "仕入入庫明細"
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入庫出庫明細データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T商品マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T分類マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q仕入入庫明細BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q仕入入庫明細DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入庫出庫明細データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub

    Friend WithEvents __VisualBasic汎用売上帳_SQLDataSet As __VisualBasic汎用売上帳_SQLDataSet
    Friend WithEvents T入庫出庫明細データTableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.T入庫出庫明細データTableAdapter
    Friend WithEvents T入庫出庫明細データBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T商品マスターBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T商品マスターTableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.T商品マスターTableAdapter
    Friend WithEvents TableAdapterManager As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents T分類マスターTableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.T分類マスターTableAdapter
    Friend WithEvents T分類マスターBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q仕入入庫明細BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q仕入入庫明細TableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q仕入入庫明細TableAdapter
    Friend WithEvents Q仕入入庫明細DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents T入庫出庫明細データDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 選択行TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 伝票番号DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 明細番号DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入庫商品コードDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入庫数量DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入庫チェックDataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 仕入価格DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 出庫商品コードDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 出庫数量DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 出庫チェックDataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 販売価格DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 売上掛け率DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 抽出Button As System.Windows.Forms.Button
    Friend WithEvents 抽出解除Button As System.Windows.Forms.Button
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents クリアButton As System.Windows.Forms.Button
    Friend WithEvents 変更Button As System.Windows.Forms.Button
    Friend WithEvents 削除Button As System.Windows.Forms.Button
    Friend WithEvents 新規登録Button As System.Windows.Forms.Button
    Friend WithEvents 保存Button As System.Windows.Forms.Button
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents 仕入伝票Button As System.Windows.Forms.Button
    Friend WithEvents 開くButton As System.Windows.Forms.Button
    Friend WithEvents 印刷Button As System.Windows.Forms.Button
    Friend WithEvents メニューButton As System.Windows.Forms.Button
    Friend WithEvents 続柄ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 年齢TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 扶養義務の有無ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 年月日TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 社員番号ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 件数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 件数Label As System.Windows.Forms.Label
    Friend WithEvents 家族生年月日TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 氏名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 家族氏名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 家族氏名フリガナTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 抽出ComboBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 抽出条件Label As System.Windows.Forms.Label
    Friend WithEvents 抽出ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 伝票番号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 仕入日付DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入庫商品コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 商品名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 分類コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 分類名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 仕入価格DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入庫数量DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 仕入合計DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入庫チェックDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 明細番号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
