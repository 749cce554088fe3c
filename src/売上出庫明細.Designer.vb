<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 売上出庫明細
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
        Me.選択行TextBox = New System.Windows.Forms.TextBox()
        Me.抽出ComboBox2 = New System.Windows.Forms.TextBox()
        Me.抽出条件Label = New System.Windows.Forms.Label()
        Me.抽出ComboBox = New System.Windows.Forms.ComboBox()
        Me.掛け率ComboBox = New System.Windows.Forms.ComboBox()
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
        Me.抽出Button = New System.Windows.Forms.Button()
        Me.抽出解除Button = New System.Windows.Forms.Button()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.クリアButton = New System.Windows.Forms.Button()
        Me.変更Button = New System.Windows.Forms.Button()
        Me.削除Button = New System.Windows.Forms.Button()
        Me.新規登録Button = New System.Windows.Forms.Button()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.売上伝票Button = New System.Windows.Forms.Button()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.T入庫出庫明細データDataGridView = New System.Windows.Forms.DataGridView()
        Me.伝票番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入庫商品コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入庫数量DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入庫チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.仕入価格DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出庫商品コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出庫数量DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出庫チェックDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.販売価格DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上掛け率DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T入庫出庫明細データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic汎用売上帳_SQLDataSet = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet()
        Me.Q売上出庫明細DataGridView = New System.Windows.Forms.DataGridView()
        Me.伝票番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上日付DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出庫商品コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.商品名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.分類コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.分類名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.標準価格DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上掛け率DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.販売価格DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出庫数量DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上合計DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出庫チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.明細番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q売上出庫明細BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q売上出庫明細TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q売上出庫明細TableAdapter()
        Me.T入庫出庫明細データTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T入庫出庫明細データTableAdapter()
        CType(Me.T入庫出庫明細データDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入庫出庫明細データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q売上出庫明細DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q売上出庫明細BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '選択行TextBox
        '
        Me.選択行TextBox.Location = New System.Drawing.Point(27, 805)
        Me.選択行TextBox.Name = "選択行TextBox"
        Me.選択行TextBox.Size = New System.Drawing.Size(94, 22)
        Me.選択行TextBox.TabIndex = 1035
        '
        '抽出ComboBox2
        '
        Me.抽出ComboBox2.Location = New System.Drawing.Point(1126, 46)
        Me.抽出ComboBox2.Name = "抽出ComboBox2"
        Me.抽出ComboBox2.Size = New System.Drawing.Size(127, 22)
        Me.抽出ComboBox2.TabIndex = 1034
        '
        '抽出条件Label
        '
        Me.抽出条件Label.AutoSize = True
        Me.抽出条件Label.ForeColor = System.Drawing.Color.Blue
        Me.抽出条件Label.Location = New System.Drawing.Point(913, 49)
        Me.抽出条件Label.Name = "抽出条件Label"
        Me.抽出条件Label.Size = New System.Drawing.Size(75, 15)
        Me.抽出条件Label.TabIndex = 1033
        Me.抽出条件Label.Text = "抽出条件："
        '
        '抽出ComboBox
        '
        Me.抽出ComboBox.FormattingEnabled = True
        Me.抽出ComboBox.Items.AddRange(New Object() {"社員番号", "社員氏名", "年月日", "続柄", "家族氏名", "家族氏名フリガナ", "家族生年月日", "家族年齢", "扶養義務の有無"})
        Me.抽出ComboBox.Location = New System.Drawing.Point(993, 46)
        Me.抽出ComboBox.MaxDropDownItems = 16
        Me.抽出ComboBox.Name = "抽出ComboBox"
        Me.抽出ComboBox.Size = New System.Drawing.Size(127, 23)
        Me.抽出ComboBox.TabIndex = 1032
        '
        '掛け率ComboBox
        '
        Me.掛け率ComboBox.DisplayMember = "続柄"
        Me.掛け率ComboBox.FormattingEnabled = True
        Me.掛け率ComboBox.Location = New System.Drawing.Point(490, 90)
        Me.掛け率ComboBox.MaxDropDownItems = 16
        Me.掛け率ComboBox.Name = "掛け率ComboBox"
        Me.掛け率ComboBox.Size = New System.Drawing.Size(75, 23)
        Me.掛け率ComboBox.TabIndex = 1031
        '
        '年齢TextBox
        '
        Me.年齢TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.年齢TextBox.Location = New System.Drawing.Point(1012, 90)
        Me.年齢TextBox.MaxLength = 4
        Me.年齢TextBox.Name = "年齢TextBox"
        Me.年齢TextBox.Size = New System.Drawing.Size(69, 22)
        Me.年齢TextBox.TabIndex = 1027
        Me.年齢TextBox.Tag = ""
        '
        '扶養義務の有無ComboBox
        '
        Me.扶養義務の有無ComboBox.DisplayMember = "社員番号"
        Me.扶養義務の有無ComboBox.DropDownWidth = 88
        Me.扶養義務の有無ComboBox.FormattingEnabled = True
        Me.扶養義務の有無ComboBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.扶養義務の有無ComboBox.Items.AddRange(New Object() {"有", "無"})
        Me.扶養義務の有無ComboBox.Location = New System.Drawing.Point(1090, 90)
        Me.扶養義務の有無ComboBox.MaxDropDownItems = 32
        Me.扶養義務の有無ComboBox.Name = "扶養義務の有無ComboBox"
        Me.扶養義務の有無ComboBox.Size = New System.Drawing.Size(157, 23)
        Me.扶養義務の有無ComboBox.TabIndex = 1028
        '
        '年月日TextBox
        '
        Me.年月日TextBox.Location = New System.Drawing.Point(384, 90)
        Me.年月日TextBox.MaxLength = 10
        Me.年月日TextBox.Name = "年月日TextBox"
        Me.年月日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.年月日TextBox.TabIndex = 1023
        Me.年月日TextBox.Tag = ""
        '
        '社員番号ComboBox
        '
        Me.社員番号ComboBox.DisplayMember = "社員番号"
        Me.社員番号ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.社員番号ComboBox.DropDownWidth = 200
        Me.社員番号ComboBox.FormattingEnabled = True
        Me.社員番号ComboBox.Location = New System.Drawing.Point(110, 90)
        Me.社員番号ComboBox.MaxDropDownItems = 32
        Me.社員番号ComboBox.Name = "社員番号ComboBox"
        Me.社員番号ComboBox.Size = New System.Drawing.Size(102, 23)
        Me.社員番号ComboBox.TabIndex = 1021
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(43, 91)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(40, 22)
        Me.件数TextBox.TabIndex = 1030
        '
        '件数Label
        '
        Me.件数Label.AutoSize = True
        Me.件数Label.ForeColor = System.Drawing.Color.Blue
        Me.件数Label.Location = New System.Drawing.Point(82, 97)
        Me.件数Label.Name = "件数Label"
        Me.件数Label.Size = New System.Drawing.Size(22, 15)
        Me.件数Label.TabIndex = 1029
        Me.件数Label.Text = "件"
        '
        '家族生年月日TextBox
        '
        Me.家族生年月日TextBox.Location = New System.Drawing.Point(904, 90)
        Me.家族生年月日TextBox.MaxLength = 10
        Me.家族生年月日TextBox.Name = "家族生年月日TextBox"
        Me.家族生年月日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.家族生年月日TextBox.TabIndex = 1026
        Me.家族生年月日TextBox.Tag = ""
        '
        '氏名TextBox
        '
        Me.氏名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.氏名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.氏名TextBox.Location = New System.Drawing.Point(220, 90)
        Me.氏名TextBox.MaxLength = 0
        Me.氏名TextBox.Name = "氏名TextBox"
        Me.氏名TextBox.Size = New System.Drawing.Size(156, 22)
        Me.氏名TextBox.TabIndex = 1022
        Me.氏名TextBox.Tag = ""
        '
        '家族氏名TextBox
        '
        Me.家族氏名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.家族氏名TextBox.Location = New System.Drawing.Point(571, 90)
        Me.家族氏名TextBox.Name = "家族氏名TextBox"
        Me.家族氏名TextBox.Size = New System.Drawing.Size(159, 22)
        Me.家族氏名TextBox.TabIndex = 1024
        Me.家族氏名TextBox.Tag = ""
        '
        '家族氏名フリガナTextBox
        '
        Me.家族氏名フリガナTextBox.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.家族氏名フリガナTextBox.Location = New System.Drawing.Point(738, 90)
        Me.家族氏名フリガナTextBox.Name = "家族氏名フリガナTextBox"
        Me.家族氏名フリガナTextBox.Size = New System.Drawing.Size(159, 22)
        Me.家族氏名フリガナTextBox.TabIndex = 1025
        Me.家族氏名フリガナTextBox.Tag = ""
        '
        '抽出Button
        '
        Me.抽出Button.ForeColor = System.Drawing.Color.Blue
        Me.抽出Button.Location = New System.Drawing.Point(890, 12)
        Me.抽出Button.Name = "抽出Button"
        Me.抽出Button.Size = New System.Drawing.Size(90, 30)
        Me.抽出Button.TabIndex = 1020
        Me.抽出Button.Text = "抽出"
        Me.抽出Button.UseVisualStyleBackColor = True
        '
        '抽出解除Button
        '
        Me.抽出解除Button.ForeColor = System.Drawing.Color.Blue
        Me.抽出解除Button.Location = New System.Drawing.Point(986, 12)
        Me.抽出解除Button.Name = "抽出解除Button"
        Me.抽出解除Button.Size = New System.Drawing.Size(90, 30)
        Me.抽出解除Button.TabIndex = 1019
        Me.抽出解除Button.Text = "抽出解除"
        Me.抽出解除Button.UseVisualStyleBackColor = True
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(453, 45)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 1018
        '
        'クリアButton
        '
        Me.クリアButton.ForeColor = System.Drawing.Color.Blue
        Me.クリアButton.Location = New System.Drawing.Point(315, 12)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(90, 30)
        Me.クリアButton.TabIndex = 1017
        Me.クリアButton.Text = "クリア"
        Me.クリアButton.UseVisualStyleBackColor = True
        '
        '変更Button
        '
        Me.変更Button.ForeColor = System.Drawing.Color.Blue
        Me.変更Button.Location = New System.Drawing.Point(411, 12)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(90, 30)
        Me.変更Button.TabIndex = 1016
        Me.変更Button.Text = "変更"
        Me.変更Button.UseVisualStyleBackColor = True
        '
        '削除Button
        '
        Me.削除Button.ForeColor = System.Drawing.Color.Blue
        Me.削除Button.Location = New System.Drawing.Point(507, 12)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 1015
        Me.削除Button.Text = "削除"
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '新規登録Button
        '
        Me.新規登録Button.ForeColor = System.Drawing.Color.Blue
        Me.新規登録Button.Location = New System.Drawing.Point(219, 12)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(90, 30)
        Me.新規登録Button.TabIndex = 1014
        Me.新規登録Button.Text = "新規登録"
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        '保存Button
        '
        Me.保存Button.ForeColor = System.Drawing.Color.Blue
        Me.保存Button.Location = New System.Drawing.Point(603, 12)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 1013
        Me.保存Button.Text = "保存"
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Blue
        Me.戻るButton.Location = New System.Drawing.Point(1082, 12)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 1008
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '売上伝票Button
        '
        Me.売上伝票Button.ForeColor = System.Drawing.Color.Blue
        Me.売上伝票Button.Location = New System.Drawing.Point(794, 12)
        Me.売上伝票Button.Name = "売上伝票Button"
        Me.売上伝票Button.Size = New System.Drawing.Size(90, 30)
        Me.売上伝票Button.TabIndex = 1012
        Me.売上伝票Button.Text = "売上伝票"
        Me.売上伝票Button.UseVisualStyleBackColor = True
        '
        '開くButton
        '
        Me.開くButton.ForeColor = System.Drawing.Color.Blue
        Me.開くButton.Location = New System.Drawing.Point(123, 12)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(90, 30)
        Me.開くButton.TabIndex = 1011
        Me.開くButton.Text = "開く"
        Me.開くButton.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.ForeColor = System.Drawing.Color.Blue
        Me.印刷Button.Location = New System.Drawing.Point(699, 12)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(90, 30)
        Me.印刷Button.TabIndex = 1010
        Me.印刷Button.Text = "印刷"
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        'メニューButton
        '
        Me.メニューButton.ForeColor = System.Drawing.Color.Blue
        Me.メニューButton.Location = New System.Drawing.Point(27, 12)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(90, 30)
        Me.メニューButton.TabIndex = 1009
        Me.メニューButton.Text = "終了"
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        'T入庫出庫明細データDataGridView
        '
        Me.T入庫出庫明細データDataGridView.AllowUserToAddRows = False
        Me.T入庫出庫明細データDataGridView.AutoGenerateColumns = False
        Me.T入庫出庫明細データDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T入庫出庫明細データDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.伝票番号DataGridViewTextBoxColumn1, Me.明細番号DataGridViewTextBoxColumn1, Me.入庫商品コードDataGridViewTextBoxColumn, Me.入庫数量DataGridViewTextBoxColumn, Me.入庫チェックDataGridViewCheckBoxColumn, Me.仕入価格DataGridViewTextBoxColumn, Me.出庫商品コードDataGridViewTextBoxColumn1, Me.出庫数量DataGridViewTextBoxColumn1, Me.出庫チェックDataGridViewCheckBoxColumn1, Me.販売価格DataGridViewTextBoxColumn1, Me.売上掛け率DataGridViewTextBoxColumn1})
        Me.T入庫出庫明細データDataGridView.DataSource = Me.T入庫出庫明細データBindingSource
        Me.T入庫出庫明細データDataGridView.Location = New System.Drawing.Point(27, 396)
        Me.T入庫出庫明細データDataGridView.Name = "T入庫出庫明細データDataGridView"
        Me.T入庫出庫明細データDataGridView.RowHeadersWidth = 51
        Me.T入庫出庫明細データDataGridView.RowTemplate.Height = 24
        Me.T入庫出庫明細データDataGridView.Size = New System.Drawing.Size(1229, 403)
        Me.T入庫出庫明細データDataGridView.TabIndex = 1006
        '
        '伝票番号DataGridViewTextBoxColumn1
        '
        Me.伝票番号DataGridViewTextBoxColumn1.DataPropertyName = "伝票番号"
        Me.伝票番号DataGridViewTextBoxColumn1.HeaderText = "伝票番号"
        Me.伝票番号DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.伝票番号DataGridViewTextBoxColumn1.Name = "伝票番号DataGridViewTextBoxColumn1"
        Me.伝票番号DataGridViewTextBoxColumn1.Width = 125
        '
        '明細番号DataGridViewTextBoxColumn1
        '
        Me.明細番号DataGridViewTextBoxColumn1.DataPropertyName = "明細番号"
        Me.明細番号DataGridViewTextBoxColumn1.HeaderText = "明細番号"
        Me.明細番号DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.明細番号DataGridViewTextBoxColumn1.Name = "明細番号DataGridViewTextBoxColumn1"
        Me.明細番号DataGridViewTextBoxColumn1.ReadOnly = True
        Me.明細番号DataGridViewTextBoxColumn1.Width = 125
        '
        '入庫商品コードDataGridViewTextBoxColumn
        '
        Me.入庫商品コードDataGridViewTextBoxColumn.DataPropertyName = "入庫商品コード"
        Me.入庫商品コードDataGridViewTextBoxColumn.HeaderText = "入庫商品コード"
        Me.入庫商品コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入庫商品コードDataGridViewTextBoxColumn.Name = "入庫商品コードDataGridViewTextBoxColumn"
        Me.入庫商品コードDataGridViewTextBoxColumn.Width = 125
        '
        '入庫数量DataGridViewTextBoxColumn
        '
        Me.入庫数量DataGridViewTextBoxColumn.DataPropertyName = "入庫数量"
        Me.入庫数量DataGridViewTextBoxColumn.HeaderText = "入庫数量"
        Me.入庫数量DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入庫数量DataGridViewTextBoxColumn.Name = "入庫数量DataGridViewTextBoxColumn"
        Me.入庫数量DataGridViewTextBoxColumn.Width = 125
        '
        '入庫チェックDataGridViewCheckBoxColumn
        '
        Me.入庫チェックDataGridViewCheckBoxColumn.DataPropertyName = "入庫チェック"
        Me.入庫チェックDataGridViewCheckBoxColumn.HeaderText = "入庫チェック"
        Me.入庫チェックDataGridViewCheckBoxColumn.MinimumWidth = 6
        Me.入庫チェックDataGridViewCheckBoxColumn.Name = "入庫チェックDataGridViewCheckBoxColumn"
        Me.入庫チェックDataGridViewCheckBoxColumn.Width = 125
        '
        '仕入価格DataGridViewTextBoxColumn
        '
        Me.仕入価格DataGridViewTextBoxColumn.DataPropertyName = "仕入価格"
        Me.仕入価格DataGridViewTextBoxColumn.HeaderText = "仕入価格"
        Me.仕入価格DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.仕入価格DataGridViewTextBoxColumn.Name = "仕入価格DataGridViewTextBoxColumn"
        Me.仕入価格DataGridViewTextBoxColumn.Width = 125
        '
        '出庫商品コードDataGridViewTextBoxColumn1
        '
        Me.出庫商品コードDataGridViewTextBoxColumn1.DataPropertyName = "出庫商品コード"
        Me.出庫商品コードDataGridViewTextBoxColumn1.HeaderText = "出庫商品コード"
        Me.出庫商品コードDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.出庫商品コードDataGridViewTextBoxColumn1.Name = "出庫商品コードDataGridViewTextBoxColumn1"
        Me.出庫商品コードDataGridViewTextBoxColumn1.Width = 125
        '
        '出庫数量DataGridViewTextBoxColumn1
        '
        Me.出庫数量DataGridViewTextBoxColumn1.DataPropertyName = "出庫数量"
        Me.出庫数量DataGridViewTextBoxColumn1.HeaderText = "出庫数量"
        Me.出庫数量DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.出庫数量DataGridViewTextBoxColumn1.Name = "出庫数量DataGridViewTextBoxColumn1"
        Me.出庫数量DataGridViewTextBoxColumn1.Width = 125
        '
        '出庫チェックDataGridViewCheckBoxColumn1
        '
        Me.出庫チェックDataGridViewCheckBoxColumn1.DataPropertyName = "出庫チェック"
        Me.出庫チェックDataGridViewCheckBoxColumn1.HeaderText = "出庫チェック"
        Me.出庫チェックDataGridViewCheckBoxColumn1.MinimumWidth = 6
        Me.出庫チェックDataGridViewCheckBoxColumn1.Name = "出庫チェックDataGridViewCheckBoxColumn1"
        Me.出庫チェックDataGridViewCheckBoxColumn1.Width = 125
        '
        '販売価格DataGridViewTextBoxColumn1
        '
        Me.販売価格DataGridViewTextBoxColumn1.DataPropertyName = "販売価格"
        Me.販売価格DataGridViewTextBoxColumn1.HeaderText = "販売価格"
        Me.販売価格DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.販売価格DataGridViewTextBoxColumn1.Name = "販売価格DataGridViewTextBoxColumn1"
        Me.販売価格DataGridViewTextBoxColumn1.Width = 125
        '
        '売上掛け率DataGridViewTextBoxColumn1
        '
        Me.売上掛け率DataGridViewTextBoxColumn1.DataPropertyName = "売上掛け率"
        Me.売上掛け率DataGridViewTextBoxColumn1.HeaderText = "売上掛け率"
        Me.売上掛け率DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.売上掛け率DataGridViewTextBoxColumn1.Name = "売上掛け率DataGridViewTextBoxColumn1"
        Me.売上掛け率DataGridViewTextBoxColumn1.Width = 125
        '
        'T入庫出庫明細データBindingSource
        '
        Me.T入庫出庫明細データBindingSource.DataMember = "T入庫出庫明細データ"
        Me.T入庫出庫明細データBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '__VisualBasic汎用売上帳_SQLDataSet
        '
        Me.__VisualBasic汎用売上帳_SQLDataSet.DataSetName = "__VisualBasic汎用売上帳_SQLDataSet"
        Me.__VisualBasic汎用売上帳_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Q売上出庫明細DataGridView
        '
        Me.Q売上出庫明細DataGridView.AllowUserToAddRows = False
        Me.Q売上出庫明細DataGridView.AutoGenerateColumns = False
        Me.Q売上出庫明細DataGridView.ColumnHeadersHeight = 29
        Me.Q売上出庫明細DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.伝票番号DataGridViewTextBoxColumn, Me.売上日付DataGridViewTextBoxColumn, Me.出庫商品コードDataGridViewTextBoxColumn, Me.商品名DataGridViewTextBoxColumn, Me.分類コードDataGridViewTextBoxColumn, Me.分類名DataGridViewTextBoxColumn, Me.標準価格DataGridViewTextBoxColumn, Me.売上掛け率DataGridViewTextBoxColumn, Me.販売価格DataGridViewTextBoxColumn, Me.出庫数量DataGridViewTextBoxColumn, Me.売上合計DataGridViewTextBoxColumn, Me.出庫チェックDataGridViewCheckBoxColumn, Me.明細番号DataGridViewTextBoxColumn})
        Me.Q売上出庫明細DataGridView.DataSource = Me.Q売上出庫明細BindingSource
        Me.Q売上出庫明細DataGridView.Location = New System.Drawing.Point(27, 119)
        Me.Q売上出庫明細DataGridView.Name = "Q売上出庫明細DataGridView"
        Me.Q売上出庫明細DataGridView.RowHeadersWidth = 30
        Me.Q売上出庫明細DataGridView.RowTemplate.Height = 24
        Me.Q売上出庫明細DataGridView.Size = New System.Drawing.Size(1229, 228)
        Me.Q売上出庫明細DataGridView.TabIndex = 1007
        '
        '伝票番号DataGridViewTextBoxColumn
        '
        Me.伝票番号DataGridViewTextBoxColumn.DataPropertyName = "伝票番号"
        Me.伝票番号DataGridViewTextBoxColumn.HeaderText = "伝票番号"
        Me.伝票番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.伝票番号DataGridViewTextBoxColumn.Name = "伝票番号DataGridViewTextBoxColumn"
        Me.伝票番号DataGridViewTextBoxColumn.Width = 60
        '
        '売上日付DataGridViewTextBoxColumn
        '
        Me.売上日付DataGridViewTextBoxColumn.DataPropertyName = "売上日付"
        Me.売上日付DataGridViewTextBoxColumn.HeaderText = "売上日付"
        Me.売上日付DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.売上日付DataGridViewTextBoxColumn.Name = "売上日付DataGridViewTextBoxColumn"
        Me.売上日付DataGridViewTextBoxColumn.Width = 80
        '
        '出庫商品コードDataGridViewTextBoxColumn
        '
        Me.出庫商品コードDataGridViewTextBoxColumn.DataPropertyName = "出庫商品コード"
        Me.出庫商品コードDataGridViewTextBoxColumn.HeaderText = "商品コード"
        Me.出庫商品コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.出庫商品コードDataGridViewTextBoxColumn.Name = "出庫商品コードDataGridViewTextBoxColumn"
        Me.出庫商品コードDataGridViewTextBoxColumn.Width = 55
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
        Me.分類コードDataGridViewTextBoxColumn.Width = 125
        '
        '分類名DataGridViewTextBoxColumn
        '
        Me.分類名DataGridViewTextBoxColumn.DataPropertyName = "分類名"
        Me.分類名DataGridViewTextBoxColumn.HeaderText = "分類名"
        Me.分類名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.分類名DataGridViewTextBoxColumn.Name = "分類名DataGridViewTextBoxColumn"
        Me.分類名DataGridViewTextBoxColumn.Width = 150
        '
        '標準価格DataGridViewTextBoxColumn
        '
        Me.標準価格DataGridViewTextBoxColumn.DataPropertyName = "標準価格"
        Me.標準価格DataGridViewTextBoxColumn.HeaderText = "標準価格"
        Me.標準価格DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.標準価格DataGridViewTextBoxColumn.Name = "標準価格DataGridViewTextBoxColumn"
        Me.標準価格DataGridViewTextBoxColumn.Width = 65
        '
        '売上掛け率DataGridViewTextBoxColumn
        '
        Me.売上掛け率DataGridViewTextBoxColumn.DataPropertyName = "売上掛け率"
        Me.売上掛け率DataGridViewTextBoxColumn.HeaderText = "掛け率"
        Me.売上掛け率DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.売上掛け率DataGridViewTextBoxColumn.Name = "売上掛け率DataGridViewTextBoxColumn"
        Me.売上掛け率DataGridViewTextBoxColumn.Width = 40
        '
        '販売価格DataGridViewTextBoxColumn
        '
        Me.販売価格DataGridViewTextBoxColumn.DataPropertyName = "販売価格"
        Me.販売価格DataGridViewTextBoxColumn.HeaderText = "販売価格"
        Me.販売価格DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.販売価格DataGridViewTextBoxColumn.Name = "販売価格DataGridViewTextBoxColumn"
        Me.販売価格DataGridViewTextBoxColumn.Width = 65
        '
        '出庫数量DataGridViewTextBoxColumn
        '
        Me.出庫数量DataGridViewTextBoxColumn.DataPropertyName = "出庫数量"
        Me.出庫数量DataGridViewTextBoxColumn.HeaderText = "数量"
        Me.出庫数量DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.出庫数量DataGridViewTextBoxColumn.Name = "出庫数量DataGridViewTextBoxColumn"
        Me.出庫数量DataGridViewTextBoxColumn.Width = 40
        '
        '売上合計DataGridViewTextBoxColumn
        '
        Me.売上合計DataGridViewTextBoxColumn.DataPropertyName = "売上合計"
        Me.売上合計DataGridViewTextBoxColumn.HeaderText = "売上合計"
        Me.売上合計DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.売上合計DataGridViewTextBoxColumn.Name = "売上合計DataGridViewTextBoxColumn"
        Me.売上合計DataGridViewTextBoxColumn.ReadOnly = True
        Me.売上合計DataGridViewTextBoxColumn.Width = 65
        '
        '出庫チェックDataGridViewCheckBoxColumn
        '
        Me.出庫チェックDataGridViewCheckBoxColumn.DataPropertyName = "出庫チェック"
        Me.出庫チェックDataGridViewCheckBoxColumn.HeaderText = "出庫チェック"
        Me.出庫チェックDataGridViewCheckBoxColumn.MinimumWidth = 6
        Me.出庫チェックDataGridViewCheckBoxColumn.Name = "出庫チェックDataGridViewCheckBoxColumn"
        Me.出庫チェックDataGridViewCheckBoxColumn.Visible = False
        Me.出庫チェックDataGridViewCheckBoxColumn.Width = 125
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
        'Q売上出庫明細BindingSource
        '
        Me.Q売上出庫明細BindingSource.DataMember = "Q売上出庫明細"
        Me.Q売上出庫明細BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q売上出庫明細TableAdapter
        '
        Me.Q売上出庫明細TableAdapter.ClearBeforeFill = True
        '
        'T入庫出庫明細データTableAdapter
        '
        Me.T入庫出庫明細データTableAdapter.ClearBeforeFill = True
        '
        '売上出庫明細
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.Q売上出庫明細DataGridView)
        Me.Controls.Add(Me.選択行TextBox)
        Me.Controls.Add(Me.抽出ComboBox2)
        Me.Controls.Add(Me.抽出条件Label)
        Me.Controls.Add(Me.抽出ComboBox)
        Me.Controls.Add(Me.掛け率ComboBox)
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
        Me.Controls.Add(Me.売上伝票Button)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.T入庫出庫明細データDataGridView)
        Me.Name = "売上出庫明細"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "売上出庫明細"
        CType(Me.T入庫出庫明細データDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入庫出庫明細データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q売上出庫明細DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q売上出庫明細BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents 選択行TextBox As TextBox
    Friend WithEvents 抽出ComboBox2 As TextBox
    Friend WithEvents 抽出条件Label As Label
    Friend WithEvents 抽出ComboBox As ComboBox
    Friend WithEvents 掛け率ComboBox As ComboBox
    Friend WithEvents 年齢TextBox As TextBox
    Friend WithEvents 扶養義務の有無ComboBox As ComboBox
    Friend WithEvents 年月日TextBox As TextBox
    Friend WithEvents 社員番号ComboBox As ComboBox
    Friend WithEvents 件数TextBox As TextBox
    Friend WithEvents 件数Label As Label
    Friend WithEvents 家族生年月日TextBox As TextBox
    Friend WithEvents 氏名TextBox As TextBox
    Friend WithEvents 家族氏名TextBox As TextBox
    Friend WithEvents 家族氏名フリガナTextBox As TextBox
    Friend WithEvents 抽出Button As Button
    Friend WithEvents 抽出解除Button As Button
    Friend WithEvents キャプションLabel As Label
    Friend WithEvents クリアButton As Button
    Friend WithEvents 変更Button As Button
    Friend WithEvents 削除Button As Button
    Friend WithEvents 新規登録Button As Button
    Friend WithEvents 保存Button As Button
    Friend WithEvents 戻るButton As Button
    Friend WithEvents 売上伝票Button As Button
    Friend WithEvents 開くButton As Button
    Friend WithEvents 印刷Button As Button
    Friend WithEvents メニューButton As Button
    Friend WithEvents T入庫出庫明細データDataGridView As DataGridView
    Friend WithEvents Q売上出庫明細DataGridView As DataGridView
    Friend WithEvents __VisualBasic汎用売上帳_SQLDataSet As __VisualBasic汎用売上帳_SQLDataSet
    Friend WithEvents Q売上出庫明細BindingSource As BindingSource
    Friend WithEvents Q売上出庫明細TableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q売上出庫明細TableAdapter
    Friend WithEvents T入庫出庫明細データBindingSource As BindingSource
    Friend WithEvents T入庫出庫明細データTableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.T入庫出庫明細データTableAdapter
    Friend WithEvents 伝票番号DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 明細番号DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 入庫商品コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 入庫数量DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 入庫チェックDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents 仕入価格DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 出庫商品コードDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 出庫数量DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 出庫チェックDataGridViewCheckBoxColumn1 As DataGridViewCheckBoxColumn
    Friend WithEvents 販売価格DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 売上掛け率DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 伝票番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 売上日付DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 出庫商品コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 商品名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 分類コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 分類名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 標準価格DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 売上掛け率DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 販売価格DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 出庫数量DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 売上合計DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 出庫チェックDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents 明細番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
