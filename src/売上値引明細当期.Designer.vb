<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 売上値引明細当期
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

    'メモ: 以降のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(売上値引明細当期))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.__VisualBasic汎用売上帳_SQLDataSet = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet()
        Me.Q売上値引明細当期BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q売上値引明細当期TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q売上値引明細当期TableAdapter()
        Me.TableAdapterManager = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.TableAdapterManager()
        Me.Q売上値引明細当期BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Q売上値引明細当期BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Q売上値引明細当期DataGridView = New System.Windows.Forms.DataGridView()
        Me.伝票番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.受注日付DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上日付DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.取引先コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.取引先名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上担当者コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.担当者名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.売上値引額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.自DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.至DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.抽出Button = New System.Windows.Forms.Button()
        Me.抽出解除Button = New System.Windows.Forms.Button()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.累積Button = New System.Windows.Forms.Button()
        Me.売上値引額計TextBox = New System.Windows.Forms.TextBox()
        Me.抽出ComboBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.抽出ComboBox = New System.Windows.Forms.ComboBox()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件数Label = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q売上値引明細当期BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q売上値引明細当期BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Q売上値引明細当期BindingNavigator.SuspendLayout()
        CType(Me.Q売上値引明細当期DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '__VisualBasic汎用売上帳_SQLDataSet
        '
        Me.__VisualBasic汎用売上帳_SQLDataSet.DataSetName = "__VisualBasic汎用売上帳_SQLDataSet"
        Me.__VisualBasic汎用売上帳_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Q売上値引明細当期BindingSource
        '
        Me.Q売上値引明細当期BindingSource.DataMember = "Q売上値引明細当期"
        Me.Q売上値引明細当期BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        'Q売上値引明細当期TableAdapter
        '
        Me.Q売上値引明細当期TableAdapter.ClearBeforeFill = True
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
        'Q売上値引明細当期BindingNavigator
        '
        Me.Q売上値引明細当期BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Q売上値引明細当期BindingNavigator.BindingSource = Me.Q売上値引明細当期BindingSource
        Me.Q売上値引明細当期BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Q売上値引明細当期BindingNavigator.CountItemFormat = "/ {0}"
        Me.Q売上値引明細当期BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Q売上値引明細当期BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Q売上値引明細当期BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Q売上値引明細当期BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Q売上値引明細当期BindingNavigatorSaveItem})
        Me.Q売上値引明細当期BindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.Q売上値引明細当期BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Q売上値引明細当期BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Q売上値引明細当期BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Q売上値引明細当期BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Q売上値引明細当期BindingNavigator.Name = "Q売上値引明細当期BindingNavigator"
        Me.Q売上値引明細当期BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Q売上値引明細当期BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.Q売上値引明細当期BindingNavigator.TabIndex = 0
        Me.Q売上値引明細当期BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        Me.BindingNavigatorAddNewItem.Visible = False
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
        Me.BindingNavigatorDeleteItem.Visible = False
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
        'Q売上値引明細当期BindingNavigatorSaveItem
        '
        Me.Q売上値引明細当期BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Q売上値引明細当期BindingNavigatorSaveItem.Enabled = False
        Me.Q売上値引明細当期BindingNavigatorSaveItem.Image = CType(resources.GetObject("Q売上値引明細当期BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Q売上値引明細当期BindingNavigatorSaveItem.Name = "Q売上値引明細当期BindingNavigatorSaveItem"
        Me.Q売上値引明細当期BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.Q売上値引明細当期BindingNavigatorSaveItem.Text = "データの保存"
        Me.Q売上値引明細当期BindingNavigatorSaveItem.Visible = False
        '
        'Q売上値引明細当期DataGridView
        '
        Me.Q売上値引明細当期DataGridView.AllowUserToAddRows = False
        Me.Q売上値引明細当期DataGridView.AllowUserToDeleteRows = False
        Me.Q売上値引明細当期DataGridView.AutoGenerateColumns = False
        Me.Q売上値引明細当期DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Q売上値引明細当期DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Q売上値引明細当期DataGridView.ColumnHeadersHeight = 29
        Me.Q売上値引明細当期DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.伝票番号DataGridViewTextBoxColumn, Me.受注日付DataGridViewTextBoxColumn, Me.売上日付DataGridViewTextBoxColumn, Me.取引先コードDataGridViewTextBoxColumn, Me.取引先名DataGridViewTextBoxColumn, Me.売上担当者コードDataGridViewTextBoxColumn, Me.担当者名DataGridViewTextBoxColumn, Me.売上値引額DataGridViewTextBoxColumn, Me.自DataGridViewTextBoxColumn, Me.至DataGridViewTextBoxColumn})
        Me.Q売上値引明細当期DataGridView.DataSource = Me.Q売上値引明細当期BindingSource
        Me.Q売上値引明細当期DataGridView.Location = New System.Drawing.Point(42, 107)
        Me.Q売上値引明細当期DataGridView.Name = "Q売上値引明細当期DataGridView"
        Me.Q売上値引明細当期DataGridView.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Q売上値引明細当期DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Q売上値引明細当期DataGridView.RowHeadersWidth = 51
        Me.Q売上値引明細当期DataGridView.RowTemplate.Height = 24
        Me.Q売上値引明細当期DataGridView.Size = New System.Drawing.Size(1197, 668)
        Me.Q売上値引明細当期DataGridView.TabIndex = 1
        '
        '伝票番号DataGridViewTextBoxColumn
        '
        Me.伝票番号DataGridViewTextBoxColumn.DataPropertyName = "伝票番号"
        Me.伝票番号DataGridViewTextBoxColumn.HeaderText = "伝票番号"
        Me.伝票番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.伝票番号DataGridViewTextBoxColumn.Name = "伝票番号DataGridViewTextBoxColumn"
        Me.伝票番号DataGridViewTextBoxColumn.ReadOnly = True
        Me.伝票番号DataGridViewTextBoxColumn.Width = 60
        '
        '受注日付DataGridViewTextBoxColumn
        '
        Me.受注日付DataGridViewTextBoxColumn.DataPropertyName = "受注日付"
        Me.受注日付DataGridViewTextBoxColumn.HeaderText = "受注日付"
        Me.受注日付DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.受注日付DataGridViewTextBoxColumn.Name = "受注日付DataGridViewTextBoxColumn"
        Me.受注日付DataGridViewTextBoxColumn.ReadOnly = True
        Me.受注日付DataGridViewTextBoxColumn.Width = 80
        '
        '売上日付DataGridViewTextBoxColumn
        '
        Me.売上日付DataGridViewTextBoxColumn.DataPropertyName = "売上日付"
        Me.売上日付DataGridViewTextBoxColumn.HeaderText = "売上日付"
        Me.売上日付DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.売上日付DataGridViewTextBoxColumn.Name = "売上日付DataGridViewTextBoxColumn"
        Me.売上日付DataGridViewTextBoxColumn.ReadOnly = True
        Me.売上日付DataGridViewTextBoxColumn.Width = 80
        '
        '取引先コードDataGridViewTextBoxColumn
        '
        Me.取引先コードDataGridViewTextBoxColumn.DataPropertyName = "取引先コード"
        Me.取引先コードDataGridViewTextBoxColumn.HeaderText = "取引先コード"
        Me.取引先コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.取引先コードDataGridViewTextBoxColumn.Name = "取引先コードDataGridViewTextBoxColumn"
        Me.取引先コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.取引先コードDataGridViewTextBoxColumn.Width = 60
        '
        '取引先名DataGridViewTextBoxColumn
        '
        Me.取引先名DataGridViewTextBoxColumn.DataPropertyName = "取引先名"
        Me.取引先名DataGridViewTextBoxColumn.HeaderText = "取引先名"
        Me.取引先名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.取引先名DataGridViewTextBoxColumn.Name = "取引先名DataGridViewTextBoxColumn"
        Me.取引先名DataGridViewTextBoxColumn.ReadOnly = True
        Me.取引先名DataGridViewTextBoxColumn.Width = 200
        '
        '売上担当者コードDataGridViewTextBoxColumn
        '
        Me.売上担当者コードDataGridViewTextBoxColumn.DataPropertyName = "売上担当者コード"
        Me.売上担当者コードDataGridViewTextBoxColumn.HeaderText = "売上担当者コード"
        Me.売上担当者コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.売上担当者コードDataGridViewTextBoxColumn.Name = "売上担当者コードDataGridViewTextBoxColumn"
        Me.売上担当者コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.売上担当者コードDataGridViewTextBoxColumn.Width = 60
        '
        '担当者名DataGridViewTextBoxColumn
        '
        Me.担当者名DataGridViewTextBoxColumn.DataPropertyName = "担当者名"
        Me.担当者名DataGridViewTextBoxColumn.HeaderText = "担当者名"
        Me.担当者名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.担当者名DataGridViewTextBoxColumn.Name = "担当者名DataGridViewTextBoxColumn"
        Me.担当者名DataGridViewTextBoxColumn.ReadOnly = True
        Me.担当者名DataGridViewTextBoxColumn.Width = 125
        '
        '売上値引額DataGridViewTextBoxColumn
        '
        Me.売上値引額DataGridViewTextBoxColumn.DataPropertyName = "売上値引額"
        Me.売上値引額DataGridViewTextBoxColumn.HeaderText = "売上値引額"
        Me.売上値引額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.売上値引額DataGridViewTextBoxColumn.Name = "売上値引額DataGridViewTextBoxColumn"
        Me.売上値引額DataGridViewTextBoxColumn.ReadOnly = True
        Me.売上値引額DataGridViewTextBoxColumn.Width = 60
        '
        '自DataGridViewTextBoxColumn
        '
        Me.自DataGridViewTextBoxColumn.DataPropertyName = "自"
        Me.自DataGridViewTextBoxColumn.HeaderText = "自"
        Me.自DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.自DataGridViewTextBoxColumn.Name = "自DataGridViewTextBoxColumn"
        Me.自DataGridViewTextBoxColumn.ReadOnly = True
        Me.自DataGridViewTextBoxColumn.Visible = False
        Me.自DataGridViewTextBoxColumn.Width = 125
        '
        '至DataGridViewTextBoxColumn
        '
        Me.至DataGridViewTextBoxColumn.DataPropertyName = "至"
        Me.至DataGridViewTextBoxColumn.HeaderText = "至"
        Me.至DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.至DataGridViewTextBoxColumn.Name = "至DataGridViewTextBoxColumn"
        Me.至DataGridViewTextBoxColumn.ReadOnly = True
        Me.至DataGridViewTextBoxColumn.Visible = False
        Me.至DataGridViewTextBoxColumn.Width = 125
        '
        '印刷Button
        '
        Me.印刷Button.ForeColor = System.Drawing.Color.Blue
        Me.印刷Button.Location = New System.Drawing.Point(300, 12)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(90, 30)
        Me.印刷Button.TabIndex = 1046
        Me.印刷Button.Text = "印刷"
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Blue
        Me.戻るButton.Location = New System.Drawing.Point(1180, 12)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 1045
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '抽出Button
        '
        Me.抽出Button.ForeColor = System.Drawing.Color.Blue
        Me.抽出Button.Location = New System.Drawing.Point(988, 12)
        Me.抽出Button.Name = "抽出Button"
        Me.抽出Button.Size = New System.Drawing.Size(90, 30)
        Me.抽出Button.TabIndex = 1044
        Me.抽出Button.Text = "抽出"
        Me.抽出Button.UseVisualStyleBackColor = True
        '
        '抽出解除Button
        '
        Me.抽出解除Button.ForeColor = System.Drawing.Color.Blue
        Me.抽出解除Button.Location = New System.Drawing.Point(1084, 12)
        Me.抽出解除Button.Name = "抽出解除Button"
        Me.抽出解除Button.Size = New System.Drawing.Size(90, 30)
        Me.抽出解除Button.TabIndex = 1043
        Me.抽出解除Button.Text = "抽出解除"
        Me.抽出解除Button.UseVisualStyleBackColor = True
        '
        '開くButton
        '
        Me.開くButton.ForeColor = System.Drawing.Color.Blue
        Me.開くButton.Location = New System.Drawing.Point(108, 12)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(90, 30)
        Me.開くButton.TabIndex = 1042
        Me.開くButton.Text = "開く"
        Me.開くButton.UseVisualStyleBackColor = True
        '
        'メニューButton
        '
        Me.メニューButton.ForeColor = System.Drawing.Color.Blue
        Me.メニューButton.Location = New System.Drawing.Point(12, 12)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(90, 30)
        Me.メニューButton.TabIndex = 1041
        Me.メニューButton.Text = "終了"
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        '累積Button
        '
        Me.累積Button.ForeColor = System.Drawing.Color.Blue
        Me.累積Button.Location = New System.Drawing.Point(204, 12)
        Me.累積Button.Name = "累積Button"
        Me.累積Button.Size = New System.Drawing.Size(90, 30)
        Me.累積Button.TabIndex = 1048
        Me.累積Button.Text = "累積"
        Me.累積Button.UseVisualStyleBackColor = True
        '
        '売上値引額計TextBox
        '
        Me.売上値引額計TextBox.BackColor = System.Drawing.Color.White
        Me.売上値引額計TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.売上値引額計TextBox.Enabled = False
        Me.売上値引額計TextBox.ForeColor = System.Drawing.Color.Black
        Me.売上値引額計TextBox.Location = New System.Drawing.Point(998, 781)
        Me.売上値引額計TextBox.Name = "売上値引額計TextBox"
        Me.売上値引額計TextBox.Size = New System.Drawing.Size(77, 22)
        Me.売上値引額計TextBox.TabIndex = 1049
        Me.売上値引額計TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '抽出ComboBox2
        '
        Me.抽出ComboBox2.Location = New System.Drawing.Point(1022, 79)
        Me.抽出ComboBox2.Name = "抽出ComboBox2"
        Me.抽出ComboBox2.Size = New System.Drawing.Size(217, 22)
        Me.抽出ComboBox2.TabIndex = 1057
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(785, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 15)
        Me.Label1.TabIndex = 1056
        Me.Label1.Text = "抽出条件："
        '
        '抽出ComboBox
        '
        Me.抽出ComboBox.DisplayMember = "取引先コード"
        Me.抽出ComboBox.DropDownWidth = 100
        Me.抽出ComboBox.FormattingEnabled = True
        Me.抽出ComboBox.Items.AddRange(New Object() {"取引先コード", "取引先名", "売上担当者コード", "担当者名"})
        Me.抽出ComboBox.Location = New System.Drawing.Point(866, 79)
        Me.抽出ComboBox.MaxDropDownItems = 16
        Me.抽出ComboBox.Name = "抽出ComboBox"
        Me.抽出ComboBox.Size = New System.Drawing.Size(150, 23)
        Me.抽出ComboBox.TabIndex = 1055
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(42, 45)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(1197, 30)
        Me.キャプションLabel.TabIndex = 1063
        Me.キャプションLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(42, 79)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(40, 22)
        Me.件数TextBox.TabIndex = 1062
        '
        '件数Label
        '
        Me.件数Label.AutoSize = True
        Me.件数Label.ForeColor = System.Drawing.Color.Blue
        Me.件数Label.Location = New System.Drawing.Point(88, 82)
        Me.件数Label.Name = "件数Label"
        Me.件数Label.Size = New System.Drawing.Size(22, 15)
        Me.件数Label.TabIndex = 1061
        Me.件数Label.Text = "件"
        '
        '売上値引明細当期
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件数Label)
        Me.Controls.Add(Me.抽出ComboBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.抽出ComboBox)
        Me.Controls.Add(Me.売上値引額計TextBox)
        Me.Controls.Add(Me.累積Button)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.抽出Button)
        Me.Controls.Add(Me.抽出解除Button)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.Q売上値引明細当期DataGridView)
        Me.Controls.Add(Me.Q売上値引明細当期BindingNavigator)
        Me.Name = "売上値引明細当期"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "売上値引明細当期"
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q売上値引明細当期BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q売上値引明細当期BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Q売上値引明細当期BindingNavigator.ResumeLayout(False)
        Me.Q売上値引明細当期BindingNavigator.PerformLayout()
        CType(Me.Q売上値引明細当期DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents __VisualBasic汎用売上帳_SQLDataSet As __VisualBasic汎用売上帳_SQLDataSet
    Friend WithEvents Q売上値引明細当期BindingSource As BindingSource
    Friend WithEvents Q売上値引明細当期TableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q売上値引明細当期TableAdapter
    Friend WithEvents TableAdapterManager As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Q売上値引明細当期BindingNavigator As BindingNavigator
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
    Friend WithEvents Q売上値引明細当期BindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents Q売上値引明細当期DataGridView As DataGridView
    Friend WithEvents 印刷Button As Button
    Friend WithEvents 戻るButton As Button
    Friend WithEvents 抽出Button As Button
    Friend WithEvents 抽出解除Button As Button
    Friend WithEvents 開くButton As Button
    Friend WithEvents メニューButton As Button
    Friend WithEvents 累積Button As Button
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents 伝票番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 受注日付DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 売上日付DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 取引先コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 取引先名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 売上担当者コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 担当者名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 売上値引額DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 自DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 至DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 売上値引額計TextBox As TextBox
    Friend WithEvents 抽出ComboBox2 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents 抽出ComboBox As ComboBox
    Friend WithEvents キャプションLabel As Label
    Friend WithEvents 件数TextBox As TextBox
    Friend WithEvents 件数Label As Label
    Friend WithEvents HelpProvider1 As HelpProvider
End Class
