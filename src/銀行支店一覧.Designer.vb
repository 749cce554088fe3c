<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 銀行支店一覧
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(銀行支店一覧))
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件Label = New System.Windows.Forms.Label()
        Me.支店編集LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.銀行編集LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.QSITENコンボボックスDataGridView = New System.Windows.Forms.DataGridView()
        Me.支店コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店名カナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行名カナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行コード支店名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行コード支店コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QSITENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic汎用売上帳_SQLDataSet = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet()
        Me.QSITENTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.QSITENTableAdapter()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.最新データLinkLabel = New System.Windows.Forms.LinkLabel()
        CType(Me.QSITENコンボボックスDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QSITENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Blue
        Me.戻るButton.Location = New System.Drawing.Point(1054, 12)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 839
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(50, 62)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(61, 22)
        Me.件数TextBox.TabIndex = 838
        '
        '件Label
        '
        Me.件Label.AutoSize = True
        Me.件Label.ForeColor = System.Drawing.Color.Blue
        Me.件Label.Location = New System.Drawing.Point(117, 65)
        Me.件Label.Name = "件Label"
        Me.件Label.Size = New System.Drawing.Size(22, 15)
        Me.件Label.TabIndex = 837
        Me.件Label.Text = "件"
        '
        '支店編集LinkLabel
        '
        Me.支店編集LinkLabel.AutoSize = True
        Me.支店編集LinkLabel.Location = New System.Drawing.Point(979, 65)
        Me.支店編集LinkLabel.Name = "支店編集LinkLabel"
        Me.支店編集LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.支店編集LinkLabel.TabIndex = 836
        Me.支店編集LinkLabel.TabStop = True
        Me.支店編集LinkLabel.Text = "支店編集"
        '
        '銀行編集LinkLabel
        '
        Me.銀行編集LinkLabel.AutoSize = True
        Me.銀行編集LinkLabel.Location = New System.Drawing.Point(889, 65)
        Me.銀行編集LinkLabel.Name = "銀行編集LinkLabel"
        Me.銀行編集LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.銀行編集LinkLabel.TabIndex = 835
        Me.銀行編集LinkLabel.TabStop = True
        Me.銀行編集LinkLabel.Text = "銀行編集"
        '
        '閉じるButton
        '
        Me.閉じるButton.ForeColor = System.Drawing.Color.Blue
        Me.閉じるButton.Location = New System.Drawing.Point(12, 12)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(90, 30)
        Me.閉じるButton.TabIndex = 834
        Me.閉じるButton.Text = "閉じる"
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        'QSITENコンボボックスDataGridView
        '
        Me.QSITENコンボボックスDataGridView.AllowUserToAddRows = False
        Me.QSITENコンボボックスDataGridView.AllowUserToDeleteRows = False
        Me.QSITENコンボボックスDataGridView.AllowUserToResizeColumns = False
        Me.QSITENコンボボックスDataGridView.AllowUserToResizeRows = False
        Me.QSITENコンボボックスDataGridView.AutoGenerateColumns = False
        Me.QSITENコンボボックスDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QSITENコンボボックスDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.QSITENコンボボックスDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.QSITENコンボボックスDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.支店コードDataGridViewTextBoxColumn, Me.支店名DataGridViewTextBoxColumn, Me.支店名カナDataGridViewTextBoxColumn, Me.銀行コードDataGridViewTextBoxColumn, Me.銀行名DataGridViewTextBoxColumn, Me.銀行名カナDataGridViewTextBoxColumn, Me.銀行コード支店名DataGridViewTextBoxColumn, Me.銀行コード支店コードDataGridViewTextBoxColumn})
        Me.QSITENコンボボックスDataGridView.DataSource = Me.QSITENBindingSource
        Me.QSITENコンボボックスDataGridView.Location = New System.Drawing.Point(50, 90)
        Me.QSITENコンボボックスDataGridView.Name = "QSITENコンボボックスDataGridView"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QSITENコンボボックスDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.QSITENコンボボックスDataGridView.RowHeadersWidth = 51
        Me.QSITENコンボボックスDataGridView.RowTemplate.Height = 24
        Me.QSITENコンボボックスDataGridView.Size = New System.Drawing.Size(1094, 690)
        Me.QSITENコンボボックスDataGridView.TabIndex = 833
        '
        '支店コードDataGridViewTextBoxColumn
        '
        Me.支店コードDataGridViewTextBoxColumn.DataPropertyName = "支店コード"
        Me.支店コードDataGridViewTextBoxColumn.HeaderText = "支店コード"
        Me.支店コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.支店コードDataGridViewTextBoxColumn.Name = "支店コードDataGridViewTextBoxColumn"
        Me.支店コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.支店コードDataGridViewTextBoxColumn.Width = 80
        '
        '支店名DataGridViewTextBoxColumn
        '
        Me.支店名DataGridViewTextBoxColumn.DataPropertyName = "支店名"
        Me.支店名DataGridViewTextBoxColumn.HeaderText = "支店名"
        Me.支店名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.支店名DataGridViewTextBoxColumn.Name = "支店名DataGridViewTextBoxColumn"
        Me.支店名DataGridViewTextBoxColumn.Width = 150
        '
        '支店名カナDataGridViewTextBoxColumn
        '
        Me.支店名カナDataGridViewTextBoxColumn.DataPropertyName = "支店名カナ"
        Me.支店名カナDataGridViewTextBoxColumn.HeaderText = "支店名カナ"
        Me.支店名カナDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.支店名カナDataGridViewTextBoxColumn.Name = "支店名カナDataGridViewTextBoxColumn"
        Me.支店名カナDataGridViewTextBoxColumn.Width = 150
        '
        '銀行コードDataGridViewTextBoxColumn
        '
        Me.銀行コードDataGridViewTextBoxColumn.DataPropertyName = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn.HeaderText = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行コードDataGridViewTextBoxColumn.Name = "銀行コードDataGridViewTextBoxColumn"
        Me.銀行コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.銀行コードDataGridViewTextBoxColumn.Width = 80
        '
        '銀行名DataGridViewTextBoxColumn
        '
        Me.銀行名DataGridViewTextBoxColumn.DataPropertyName = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn.HeaderText = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行名DataGridViewTextBoxColumn.Name = "銀行名DataGridViewTextBoxColumn"
        Me.銀行名DataGridViewTextBoxColumn.Width = 150
        '
        '銀行名カナDataGridViewTextBoxColumn
        '
        Me.銀行名カナDataGridViewTextBoxColumn.DataPropertyName = "銀行名カナ"
        Me.銀行名カナDataGridViewTextBoxColumn.HeaderText = "銀行名カナ"
        Me.銀行名カナDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行名カナDataGridViewTextBoxColumn.Name = "銀行名カナDataGridViewTextBoxColumn"
        Me.銀行名カナDataGridViewTextBoxColumn.Width = 140
        '
        '銀行コード支店名DataGridViewTextBoxColumn
        '
        Me.銀行コード支店名DataGridViewTextBoxColumn.DataPropertyName = "銀行コード_支店名"
        Me.銀行コード支店名DataGridViewTextBoxColumn.HeaderText = "銀行コード_支店名"
        Me.銀行コード支店名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行コード支店名DataGridViewTextBoxColumn.Name = "銀行コード支店名DataGridViewTextBoxColumn"
        Me.銀行コード支店名DataGridViewTextBoxColumn.ReadOnly = True
        Me.銀行コード支店名DataGridViewTextBoxColumn.Visible = False
        Me.銀行コード支店名DataGridViewTextBoxColumn.Width = 125
        '
        '銀行コード支店コードDataGridViewTextBoxColumn
        '
        Me.銀行コード支店コードDataGridViewTextBoxColumn.DataPropertyName = "銀行コード_支店コード"
        Me.銀行コード支店コードDataGridViewTextBoxColumn.HeaderText = "銀行コード_支店コード"
        Me.銀行コード支店コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行コード支店コードDataGridViewTextBoxColumn.Name = "銀行コード支店コードDataGridViewTextBoxColumn"
        Me.銀行コード支店コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.銀行コード支店コードDataGridViewTextBoxColumn.Visible = False
        Me.銀行コード支店コードDataGridViewTextBoxColumn.Width = 125
        '
        'QSITENBindingSource
        '
        Me.QSITENBindingSource.DataMember = "QSITEN"
        Me.QSITENBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '__VisualBasic汎用売上帳_SQLDataSet
        '
        Me.__VisualBasic汎用売上帳_SQLDataSet.DataSetName = "__VisualBasic汎用売上帳_SQLDataSet"
        Me.__VisualBasic汎用売上帳_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'QSITENTableAdapter
        '
        Me.QSITENTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Nothing
        Me.BindingNavigator.BindingSource = Me.QSITENBindingSource
        Me.BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator.CountItemFormat = "/ {0}"
        Me.BindingNavigator.DeleteItem = Nothing
        Me.BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.BindingNavigator.TabIndex = 840
        Me.BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveFirstItem1.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMovePreviousItem1.Text = "前に戻る"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 27)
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
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveNextItem1.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveLastItem1.Text = "最後に移動"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 27)
        '
        '最新データLinkLabel
        '
        Me.最新データLinkLabel.AutoSize = True
        Me.最新データLinkLabel.Location = New System.Drawing.Point(1073, 65)
        Me.最新データLinkLabel.Name = "最新データLinkLabel"
        Me.最新データLinkLabel.Size = New System.Drawing.Size(71, 15)
        Me.最新データLinkLabel.TabIndex = 1186
        Me.最新データLinkLabel.TabStop = True
        Me.最新データLinkLabel.Text = "最新データ"
        '
        '銀行支店一覧
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.最新データLinkLabel)
        Me.Controls.Add(Me.BindingNavigator)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件Label)
        Me.Controls.Add(Me.支店編集LinkLabel)
        Me.Controls.Add(Me.銀行編集LinkLabel)
        Me.Controls.Add(Me.閉じるButton)
        Me.Controls.Add(Me.QSITENコンボボックスDataGridView)
        Me.Name = "銀行支店一覧"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "銀行支店一覧"
        CType(Me.QSITENコンボボックスDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QSITENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 戻るButton As Button
    Friend WithEvents 件数TextBox As TextBox
    Friend WithEvents 件Label As Label
    Friend WithEvents 支店編集LinkLabel As LinkLabel
    Friend WithEvents 銀行編集LinkLabel As LinkLabel
    Friend WithEvents 閉じるButton As Button
    Friend WithEvents QSITENコンボボックスDataGridView As DataGridView
    Friend WithEvents __VisualBasic汎用売上帳_SQLDataSet As __VisualBasic汎用売上帳_SQLDataSet
    Friend WithEvents QSITENBindingSource As BindingSource
    Friend WithEvents QSITENTableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.QSITENTableAdapter
    Friend WithEvents 支店コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 支店名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 支店名カナDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行名カナDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行コード支店名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行コード支店コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HelpProvider1 As HelpProvider
    Friend WithEvents BindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As ToolStripSeparator
    Friend WithEvents 最新データLinkLabel As LinkLabel
End Class
