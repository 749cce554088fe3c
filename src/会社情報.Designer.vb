<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 会社情報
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
        Me.全面表示CheckBox = New System.Windows.Forms.CheckBox()
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic汎用売上帳_SQLDataSet = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet()
        Me.自Label = New System.Windows.Forms.Label()
        Me.自TextBox = New System.Windows.Forms.TextBox()
        Me.至Label = New System.Windows.Forms.Label()
        Me.至TextBox = New System.Windows.Forms.TextBox()
        Me.接続文字列Label = New System.Windows.Forms.Label()
        Me.接続文字列TextBox = New System.Windows.Forms.TextBox()
        Me.T会社情報TableAdapter = New VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T会社情報TableAdapter()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '全面表示CheckBox
        '
        Me.全面表示CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T会社情報BindingSource, "全面表示", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.全面表示CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.全面表示CheckBox.Location = New System.Drawing.Point(110, 12)
        Me.全面表示CheckBox.Name = "全面表示CheckBox"
        Me.全面表示CheckBox.Size = New System.Drawing.Size(104, 24)
        Me.全面表示CheckBox.TabIndex = 0
        Me.全面表示CheckBox.Text = "全面表示"
        Me.全面表示CheckBox.UseVisualStyleBackColor = True
        '
        'T会社情報BindingSource
        '
        Me.T会社情報BindingSource.DataMember = "T会社情報"
        Me.T会社情報BindingSource.DataSource = Me.__VisualBasic汎用売上帳_SQLDataSet
        '
        '__VisualBasic汎用売上帳_SQLDataSet
        '
        Me.__VisualBasic汎用売上帳_SQLDataSet.DataSetName = "__VisualBasic汎用売上帳_SQLDataSet"
        Me.__VisualBasic汎用売上帳_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '自Label
        '
        Me.自Label.AutoSize = True
        Me.自Label.ForeColor = System.Drawing.Color.Blue
        Me.自Label.Location = New System.Drawing.Point(12, 45)
        Me.自Label.Name = "自Label"
        Me.自Label.Size = New System.Drawing.Size(22, 15)
        Me.自Label.TabIndex = 1
        Me.自Label.Text = "自:"
        '
        '自TextBox
        '
        Me.自TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "自", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.自TextBox.Location = New System.Drawing.Point(110, 42)
        Me.自TextBox.Name = "自TextBox"
        Me.自TextBox.Size = New System.Drawing.Size(120, 22)
        Me.自TextBox.TabIndex = 2
        '
        '至Label
        '
        Me.至Label.AutoSize = True
        Me.至Label.ForeColor = System.Drawing.Color.Blue
        Me.至Label.Location = New System.Drawing.Point(12, 73)
        Me.至Label.Name = "至Label"
        Me.至Label.Size = New System.Drawing.Size(22, 15)
        Me.至Label.TabIndex = 3
        Me.至Label.Text = "至:"
        '
        '至TextBox
        '
        Me.至TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "至", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.至TextBox.Location = New System.Drawing.Point(110, 70)
        Me.至TextBox.Name = "至TextBox"
        Me.至TextBox.Size = New System.Drawing.Size(120, 22)
        Me.至TextBox.TabIndex = 4
        '
        '接続文字列Label
        '
        Me.接続文字列Label.AutoSize = True
        Me.接続文字列Label.ForeColor = System.Drawing.Color.Blue
        Me.接続文字列Label.Location = New System.Drawing.Point(12, 101)
        Me.接続文字列Label.Name = "接続文字列Label"
        Me.接続文字列Label.Size = New System.Drawing.Size(82, 15)
        Me.接続文字列Label.TabIndex = 5
        Me.接続文字列Label.Text = "接続文字列:"
        '
        '接続文字列TextBox
        '
        Me.接続文字列TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "接続文字列", True))
        Me.接続文字列TextBox.Location = New System.Drawing.Point(110, 98)
        Me.接続文字列TextBox.Name = "接続文字列TextBox"
        Me.接続文字列TextBox.Size = New System.Drawing.Size(560, 22)
        Me.接続文字列TextBox.TabIndex = 6
        '
        'T会社情報TableAdapter
        '
        Me.T会社情報TableAdapter.ClearBeforeFill = True
        '
        '会社情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(684, 135)
        Me.Controls.Add(Me.全面表示CheckBox)
        Me.Controls.Add(Me.自Label)
        Me.Controls.Add(Me.自TextBox)
        Me.Controls.Add(Me.至Label)
        Me.Controls.Add(Me.至TextBox)
        Me.Controls.Add(Me.接続文字列Label)
        Me.Controls.Add(Me.接続文字列TextBox)
        Me.Name = "会社情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "会社情報"
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic汎用売上帳_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 全面表示CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 自Label As System.Windows.Forms.Label
    Friend WithEvents 自TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 至Label As System.Windows.Forms.Label
    Friend WithEvents 至TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 接続文字列Label As System.Windows.Forms.Label
    Friend WithEvents 接続文字列TextBox As System.Windows.Forms.TextBox
    Friend WithEvents __VisualBasic汎用売上帳_SQLDataSet As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSet
    Friend WithEvents T会社情報BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T会社情報TableAdapter As VisualBasic汎用売上帳.__VisualBasic汎用売上帳_SQLDataSetTableAdapters.T会社情報TableAdapter
End Class
