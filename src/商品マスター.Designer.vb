<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 商品マスター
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
        Me.商品コードLabel = New System.Windows.Forms.Label()
        Me.商品コードComboBox = New System.Windows.Forms.ComboBox()
        Me.T商品マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic汎用売上帳_SQLDataSet = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet()
        Me.Q商品マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.検索Button = New System.Windows.Forms.Button()
        Me.商品名Label = New System.Windows.Forms.Label()
        Me.商品名TextBox = New System.Windows.Forms.TextBox()
        Me.標準価格Label = New System.Windows.Forms.Label()
        Me.標準価格TextBox = New System.Windows.Forms.TextBox()
        Me.評価価格Label = New System.Windows.Forms.Label()
        Me.評価価格TextBox = New System.Windows.Forms.TextBox()
        Me.分類コードLabel = New System.Windows.Forms.Label()
        Me.分類コードTextBox = New System.Windows.Forms.TextBox()
        Me.税区分Label = New System.Windows.Forms.Label()
        Me.税区分CheckBox = New System.Windows.Forms.CheckBox()
        Me.摘要Label = New System.Windows.Forms.Label()
        Me.摘要TextBox = New System.Windows.Forms.TextBox()
        Me.期首残高Label = New System.Windows.Forms.Label()
        Me.期首残高TextBox = New System.Windows.Forms.TextBox()
        Me.T商品マスターTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T商品マスターTableAdapter()
        Me.Q商品マスターコンボTableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q商品マスターコンボTableAdapter()
        CType(Me.T商品マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q商品マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '商品コードLabel
        '
        Me.商品コードLabel.AutoSize = True
        Me.商品コードLabel.ForeColor = System.Drawing.Color.Blue
        Me.商品コードLabel.Location = New System.Drawing.Point(12, 17)
        Me.商品コードLabel.Name = "商品コードLabel"
        Me.商品コードLabel.Size = New System.Drawing.Size(82, 15)
        Me.商品コードLabel.TabIndex = 0
        Me.商品コードLabel.Text = "商品コード:"
        '
        '商品コードComboBox
        '
        Me.商品コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T商品マスターBindingSource, "商品コード", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.商品コードComboBox.DataSource = Me.Q商品マスターコンボBindingSource
        Me.商品コードComboBox.DisplayMember = "商品コード"
        Me.商品コードComboBox.FormattingEnabled = True
        Me.商品コードComboBox.Location = New System.Drawing.Point(110, 14)
        Me.商品コードComboBox.MaxDropDownItems = 32
        Me.商品コードComboBox.Name = "商品コードComboBox"
        Me.商品コードComboBox.Size = New System.Drawing.Size(120, 23)
        Me.商品コードComboBox.TabIndex = 1
        Me.商品コードComboBox.ValueMember = "商品コード"
        '
        'T商品マスターBindingSource
        '
        Me.T商品マスターBindingSource.DataMember = "T商品マスター"
        Me.T商品マスターBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '__VisualBasic汎用売上帳_SQLDataSet
        '
        Me.__VisualBasic汎用売上帳_SQLDataSet.DataSetName = "__VisualBasic汎用売上帳_SQLDataSet"
        Me.__VisualBasic汎用売上帳_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Q商品マスターコンボBindingSource
        '
        Me.Q商品マスターコンボBindingSource.DataMember = "Q商品マスターコンボ"
        Me.Q商品マスターコンボBindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '検索Button
        '
        Me.検索Button.ForeColor = System.Drawing.Color.Blue
        Me.検索Button.Location = New System.Drawing.Point(240, 10)
        Me.検索Button.Name = "検索Button"
        Me.検索Button.Size = New System.Drawing.Size(90, 30)
        Me.検索Button.TabIndex = 20
        Me.検索Button.Text = "検索"
        Me.検索Button.UseVisualStyleBackColor = True
        '
        '商品名Label
        '
        Me.商品名Label.AutoSize = True
        Me.商品名Label.ForeColor = System.Drawing.Color.Blue
        Me.商品名Label.Location = New System.Drawing.Point(12, 53)
        Me.商品名Label.Name = "商品名Label"
        Me.商品名Label.Size = New System.Drawing.Size(52, 15)
        Me.商品名Label.TabIndex = 2
        Me.商品名Label.Text = "商品名:"
        '
        '商品名TextBox
        '
        Me.商品名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T商品マスターBindingSource, "商品名", True))
        Me.商品名TextBox.Location = New System.Drawing.Point(110, 50)
        Me.商品名TextBox.Name = "商品名TextBox"
        Me.商品名TextBox.Size = New System.Drawing.Size(400, 22)
        Me.商品名TextBox.TabIndex = 3
        '
        '標準価格Label
        '
        Me.標準価格Label.AutoSize = True
        Me.標準価格Label.ForeColor = System.Drawing.Color.Blue
        Me.標準価格Label.Location = New System.Drawing.Point(12, 81)
        Me.標準価格Label.Name = "標準価格Label"
        Me.標準価格Label.Size = New System.Drawing.Size(67, 15)
        Me.標準価格Label.TabIndex = 4
        Me.標準価格Label.Text = "標準価格:"
        '
        '標準価格TextBox
        '
        Me.標準価格TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T商品マスターBindingSource, "標準価格", True))
        Me.標準価格TextBox.Location = New System.Drawing.Point(110, 78)
        Me.標準価格TextBox.Name = "標準価格TextBox"
        Me.標準価格TextBox.Size = New System.Drawing.Size(120, 22)
        Me.標準価格TextBox.TabIndex = 5
        '
        '評価価格Label
        '
        Me.評価価格Label.AutoSize = True
        Me.評価価格Label.ForeColor = System.Drawing.Color.Blue
        Me.評価価格Label.Location = New System.Drawing.Point(12, 109)
        Me.評価価格Label.Name = "評価価格Label"
        Me.評価価格Label.Size = New System.Drawing.Size(67, 15)
        Me.評価価格Label.TabIndex = 6
        Me.評価価格Label.Text = "評価価格:"
        '
        '評価価格TextBox
        '
        Me.評価価格TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T商品マスターBindingSource, "評価価格", True))
        Me.評価価格TextBox.Location = New System.Drawing.Point(110, 106)
        Me.評価価格TextBox.Name = "評価価格TextBox"
        Me.評価価格TextBox.Size = New System.Drawing.Size(120, 22)
        Me.評価価格TextBox.TabIndex = 7
        '
        '分類コードLabel
        '
        Me.分類コードLabel.AutoSize = True
        Me.分類コードLabel.ForeColor = System.Drawing.Color.Blue
        Me.分類コードLabel.Location = New System.Drawing.Point(12, 137)
        Me.分類コードLabel.Name = "分類コードLabel"
        Me.分類コードLabel.Size = New System.Drawing.Size(82, 15)
        Me.分類コードLabel.TabIndex = 8
        Me.分類コードLabel.Text = "分類コード:"
        '
        '分類コードTextBox
        '
        Me.分類コードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T商品マスターBindingSource, "分類コード", True))
        Me.分類コードTextBox.Location = New System.Drawing.Point(110, 134)
        Me.分類コードTextBox.Name = "分類コードTextBox"
        Me.分類コードTextBox.Size = New System.Drawing.Size(120, 22)
        Me.分類コードTextBox.TabIndex = 9
        '
        '税区分Label
        '
        Me.税区分Label.AutoSize = True
        Me.税区分Label.ForeColor = System.Drawing.Color.Blue
        Me.税区分Label.Location = New System.Drawing.Point(12, 165)
        Me.税区分Label.Name = "税区分Label"
        Me.税区分Label.Size = New System.Drawing.Size(52, 15)
        Me.税区分Label.TabIndex = 10
        Me.税区分Label.Text = "税区分:"
        '
        '税区分CheckBox
        '
        Me.税区分CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T商品マスターBindingSource, "税区分", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.税区分CheckBox.Location = New System.Drawing.Point(110, 160)
        Me.税区分CheckBox.Name = "税区分CheckBox"
        Me.税区分CheckBox.Size = New System.Drawing.Size(104, 24)
        Me.税区分CheckBox.TabIndex = 11
        Me.税区分CheckBox.UseVisualStyleBackColor = True
        '
        '摘要Label
        '
        Me.摘要Label.AutoSize = True
        Me.摘要Label.ForeColor = System.Drawing.Color.Blue
        Me.摘要Label.Location = New System.Drawing.Point(12, 193)
        Me.摘要Label.Name = "摘要Label"
        Me.摘要Label.Size = New System.Drawing.Size(37, 15)
        Me.摘要Label.TabIndex = 12
        Me.摘要Label.Text = "摘要:"
        '
        '摘要TextBox
        '
        Me.摘要TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T商品マスターBindingSource, "摘要", True))
        Me.摘要TextBox.Location = New System.Drawing.Point(110, 190)
        Me.摘要TextBox.Name = "摘要TextBox"
        Me.摘要TextBox.Size = New System.Drawing.Size(400, 22)
        Me.摘要TextBox.TabIndex = 13
        '
        '期首残高Label
        '
        Me.期首残高Label.AutoSize = True
        Me.期首残高Label.ForeColor = System.Drawing.Color.Blue
        Me.期首残高Label.Location = New System.Drawing.Point(12, 221)
        Me.期首残高Label.Name = "期首残高Label"
        Me.期首残高Label.Size = New System.Drawing.Size(67, 15)
        Me.期首残高Label.TabIndex = 14
        Me.期首残高Label.Text = "期首残高:"
        '
        '期首残高TextBox
        '
        Me.期首残高TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T商品マスターBindingSource, "期首残高", True))
        Me.期首残高TextBox.Location = New System.Drawing.Point(110, 218)
        Me.期首残高TextBox.Name = "期首残高TextBox"
        Me.期首残高TextBox.Size = New System.Drawing.Size(120, 22)
        Me.期首残高TextBox.TabIndex = 15
        '
        'T商品マスターTableAdapter
        '
        Me.T商品マスターTableAdapter.ClearBeforeFill = True
        '
        'Q商品マスターコンボTableAdapter
        '
        Me.Q商品マスターコンボTableAdapter.ClearBeforeFill = True
        '
        '商品マスター
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(534, 256)
        Me.Controls.Add(Me.商品コードLabel)
        Me.Controls.Add(Me.商品コードComboBox)
        Me.Controls.Add(Me.検索Button)
        Me.Controls.Add(Me.商品名Label)
        Me.Controls.Add(Me.商品名TextBox)
        Me.Controls.Add(Me.標準価格Label)
        Me.Controls.Add(Me.標準価格TextBox)
        Me.Controls.Add(Me.評価価格Label)
        Me.Controls.Add(Me.評価価格TextBox)
        Me.Controls.Add(Me.分類コードLabel)
        Me.Controls.Add(Me.分類コードTextBox)
        Me.Controls.Add(Me.税区分Label)
        Me.Controls.Add(Me.税区分CheckBox)
        Me.Controls.Add(Me.摘要Label)
        Me.Controls.Add(Me.摘要TextBox)
        Me.Controls.Add(Me.期首残高Label)
        Me.Controls.Add(Me.期首残高TextBox)
        Me.Name = "商品マスター"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "商品マスター"
        CType(Me.T商品マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q商品マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 商品コードLabel As System.Windows.Forms.Label
    Friend WithEvents 商品コードComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 検索Button As System.Windows.Forms.Button
    Friend WithEvents 商品名Label As System.Windows.Forms.Label
    Friend WithEvents 商品名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 標準価格Label As System.Windows.Forms.Label
    Friend WithEvents 標準価格TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 評価価格Label As System.Windows.Forms.Label
    Friend WithEvents 評価価格TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 分類コードLabel As System.Windows.Forms.Label
    Friend WithEvents 分類コードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 税区分Label As System.Windows.Forms.Label
    Friend WithEvents 税区分CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 摘要Label As System.Windows.Forms.Label
    Friend WithEvents 摘要TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 期首残高Label As System.Windows.Forms.Label
    Friend WithEvents 期首残高TextBox As System.Windows.Forms.TextBox
    Friend WithEvents __VisualBasic汎用売上帳_SQLDataSet As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet
    Friend WithEvents T商品マスターBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T商品マスターTableAdapter As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T商品マスターTableAdapter
    Friend WithEvents Q商品マスターコンボBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q商品マスターコンボTableAdapter As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.Q商品マスターコンボTableAdapter
End Class
