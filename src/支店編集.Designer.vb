<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 支店編集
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(支店編集))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SITENBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.SITENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic汎用売上帳_SQLDataSet = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet()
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
        Me.SITENBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件Label = New System.Windows.Forms.Label()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.新規登録Button = New System.Windows.Forms.Button()
        Me.削除Button = New System.Windows.Forms.Button()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.SITENDataGridView = New System.Windows.Forms.DataGridView()
        Me.銀行コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店名カナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.SITENTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.SITENTableAdapter()
        CType(Me.SITENBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SITENBindingNavigator.SuspendLayout()
        CType(Me.SITENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SITENDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SITENBindingNavigator
        '
        Me.SITENBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SITENBindingNavigator.BindingSource = Me.SITENBindingSource
        Me.SITENBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SITENBindingNavigator.CountItemFormat = "/ {0}"
        Me.SITENBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SITENBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SITENBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.SITENBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SITENBindingNavigatorSaveItem})
        Me.SITENBindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.SITENBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SITENBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SITENBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SITENBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SITENBindingNavigator.Name = "SITENBindingNavigator"
        Me.SITENBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SITENBindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.SITENBindingNavigator.TabIndex = 843
        Me.SITENBindingNavigator.Text = "BindingNavigator1"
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
        'SITENBindingSource
        '
        Me.SITENBindingSource.DataMember = "SITEN"
        Me.SITENBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '__VisualBasic汎用売上帳_SQLDataSet
        '
        Me.__VisualBasic汎用売上帳_SQLDataSet.DataSetName = "__VisualBasic汎用売上帳_SQLDataSet"
        Me.__VisualBasic汎用売上帳_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'SITENBindingNavigatorSaveItem
        '
        Me.SITENBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SITENBindingNavigatorSaveItem.Image = CType(resources.GetObject("SITENBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SITENBindingNavigatorSaveItem.Name = "SITENBindingNavigatorSaveItem"
        Me.SITENBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.SITENBindingNavigatorSaveItem.Text = "データの保存"
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(50, 56)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(61, 22)
        Me.件数TextBox.TabIndex = 842
        '
        '件Label
        '
        Me.件Label.AutoSize = True
        Me.件Label.ForeColor = System.Drawing.Color.Blue
        Me.件Label.Location = New System.Drawing.Point(117, 59)
        Me.件Label.Name = "件Label"
        Me.件Label.Size = New System.Drawing.Size(22, 15)
        Me.件Label.TabIndex = 841
        Me.件Label.Text = "件"
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Blue
        Me.戻るButton.Location = New System.Drawing.Point(654, 6)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 840
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(363, 39)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 839
        '
        '新規登録Button
        '
        Me.新規登録Button.ForeColor = System.Drawing.Color.Blue
        Me.新規登録Button.Location = New System.Drawing.Point(204, 6)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(90, 30)
        Me.新規登録Button.TabIndex = 838
        Me.新規登録Button.Text = "新規登録"
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        '削除Button
        '
        Me.削除Button.ForeColor = System.Drawing.Color.Blue
        Me.削除Button.Location = New System.Drawing.Point(300, 6)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 837
        Me.削除Button.Text = "削除"
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '保存Button
        '
        Me.保存Button.ForeColor = System.Drawing.Color.Blue
        Me.保存Button.Location = New System.Drawing.Point(108, 6)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 836
        Me.保存Button.Text = "保存"
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '閉じるButton
        '
        Me.閉じるButton.ForeColor = System.Drawing.Color.Blue
        Me.閉じるButton.Location = New System.Drawing.Point(12, 6)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(90, 30)
        Me.閉じるButton.TabIndex = 835
        Me.閉じるButton.Text = "閉じる"
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        'SITENDataGridView
        '
        Me.SITENDataGridView.AllowUserToAddRows = False
        Me.SITENDataGridView.AutoGenerateColumns = False
        Me.SITENDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SITENDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SITENDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SITENDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.銀行コードDataGridViewTextBoxColumn, Me.支店コードDataGridViewTextBoxColumn, Me.支店名カナDataGridViewTextBoxColumn, Me.支店名DataGridViewTextBoxColumn})
        Me.SITENDataGridView.DataSource = Me.SITENBindingSource
        Me.SITENDataGridView.Location = New System.Drawing.Point(50, 84)
        Me.SITENDataGridView.Name = "SITENDataGridView"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SITENDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SITENDataGridView.RowHeadersWidth = 51
        Me.SITENDataGridView.RowTemplate.Height = 24
        Me.SITENDataGridView.Size = New System.Drawing.Size(694, 690)
        Me.SITENDataGridView.TabIndex = 834
        '
        '銀行コードDataGridViewTextBoxColumn
        '
        Me.銀行コードDataGridViewTextBoxColumn.DataPropertyName = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn.HeaderText = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行コードDataGridViewTextBoxColumn.Name = "銀行コードDataGridViewTextBoxColumn"
        Me.銀行コードDataGridViewTextBoxColumn.Width = 80
        '
        '支店コードDataGridViewTextBoxColumn
        '
        Me.支店コードDataGridViewTextBoxColumn.DataPropertyName = "支店コード"
        Me.支店コードDataGridViewTextBoxColumn.HeaderText = "支店コード"
        Me.支店コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.支店コードDataGridViewTextBoxColumn.Name = "支店コードDataGridViewTextBoxColumn"
        Me.支店コードDataGridViewTextBoxColumn.Width = 80
        '
        '支店名カナDataGridViewTextBoxColumn
        '
        Me.支店名カナDataGridViewTextBoxColumn.DataPropertyName = "支店名カナ"
        Me.支店名カナDataGridViewTextBoxColumn.HeaderText = "支店名カナ"
        Me.支店名カナDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.支店名カナDataGridViewTextBoxColumn.Name = "支店名カナDataGridViewTextBoxColumn"
        Me.支店名カナDataGridViewTextBoxColumn.Width = 150
        '
        '支店名DataGridViewTextBoxColumn
        '
        Me.支店名DataGridViewTextBoxColumn.DataPropertyName = "支店名"
        Me.支店名DataGridViewTextBoxColumn.HeaderText = "支店名"
        Me.支店名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.支店名DataGridViewTextBoxColumn.Name = "支店名DataGridViewTextBoxColumn"
        Me.支店名DataGridViewTextBoxColumn.Width = 140
        '
        'SITENTableAdapter
        '
        Me.SITENTableAdapter.ClearBeforeFill = True
        '
        '支店編集
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.SITENBindingNavigator)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件Label)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.新規登録Button)
        Me.Controls.Add(Me.削除Button)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.閉じるButton)
        Me.Controls.Add(Me.SITENDataGridView)
        Me.Name = "支店編集"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "支店編集"
        CType(Me.SITENBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SITENBindingNavigator.ResumeLayout(False)
        Me.SITENBindingNavigator.PerformLayout()
        CType(Me.SITENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SITENDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SITENBindingNavigator As BindingNavigator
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
    Friend WithEvents SITENBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents 件数TextBox As TextBox
    Friend WithEvents 件Label As Label
    Friend WithEvents 戻るButton As Button
    Friend WithEvents キャプションLabel As Label
    Friend WithEvents 新規登録Button As Button
    Friend WithEvents 削除Button As Button
    Friend WithEvents 保存Button As Button
    Friend WithEvents 閉じるButton As Button
    Friend WithEvents SITENDataGridView As DataGridView
    Friend WithEvents HelpProvider1 As HelpProvider
    Friend WithEvents __VisualBasic汎用売上帳_SQLDataSet As __VisualBasic汎用売上帳_SQLDataSet
    Friend WithEvents SITENBindingSource As BindingSource
    Friend WithEvents SITENTableAdapter As __VisualBasic汎用売上帳_SQLDataSetTableAdapters.SITENTableAdapter
    Friend WithEvents 銀行コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 支店コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 支店名カナDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 支店名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
