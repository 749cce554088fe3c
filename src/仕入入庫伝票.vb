Option Compare Text

Partial Public Class 仕入入庫伝票
    Inherits System.Windows.Forms.Form

    Private Sub 仕入入庫伝票_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An empty number or date box writes a null (see 空欄をNullにする), and a box writing its value begins the
        ' edit of its row (see 編集を始める).
        For Each page As Control In {仕入伝票, 仕入明細}
            For Each c As Control In page.Controls
                For Each b As Binding In c.DataBindings
                    AddHandler b.Parse, AddressOf 空欄をNullにする
                    AddHandler b.Parse, AddressOf 編集を始める
                Next
            Next
        Next

        ' The combo lists are filled before the voucher tables: once a voucher is current, a list
        ' that is refilled would put its first entry into the bound combo's text.
        Me.Q仕入入庫伝票TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入入庫伝票)
        Me.Q取引先マスターコンボTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q取引先マスターコンボ)
        Me.Q担当者マスターコンボTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q担当者マスターコンボ)
        Me.T消費税率マスターTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T消費税率マスター)
        Me.Q分類マスターコンボTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q分類マスターコンボ)
        Me.T会社情報TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T会社情報)
        ' Sales vouchers share the table: this screen shows those whose number begins with 仕入頭文字, as Q仕入入庫伝票 does.
        Me.T入庫出庫伝票データBindingSource.Filter = "伝票番号 LIKE '" & Convert.ToString(Me.__VisualBasic汎用売上帳_SQLDataSet.T会社情報(0)("仕入頭文字")).Replace("'", "''") & "*'"
        Me.T入庫出庫伝票データTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T入庫出庫伝票データ)
        Me.T入庫出庫明細データTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T入庫出庫明細データ)
    End Sub

    ''' <summary>
    ''' Each voucher shown (Load, navigator moves, 検索, 新規追加, 削除) shows its own lines, totals and adjustment, and
    ''' the names beside its codes (none where it has no code).
    ''' </summary>
    Private Sub T入庫出庫伝票データBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles T入庫出庫伝票データBindingSource.CurrentChanged
        Dim 伝票 As DataRowView = TryCast(Me.T入庫出庫伝票データBindingSource.Current, DataRowView)
        If 伝票 Is Nothing Then Exit Sub
        明細合計表示(Convert.ToString(伝票("伝票番号")))
        仕入調整額TextBoxダミー.Text = Convert.ToString(伝票("仕入調整額"))
        For Each コード As ComboBox In {仕入先コードComboBox, 仕入担当者コードComboBox}
            結び付いた欄を出す(仕入伝票, コード.DataSource, IsDBNull(伝票(コード.DataBindings("Text").BindingMemberInfo.BindingField)))
        Next
    End Sub

    ''' <summary>
    ''' A voucher just added (新規追加) is the one shown; Mono's AddNew leaves the position on the voucher that was current.
    ''' </summary>
    Private Sub T入庫出庫伝票データBindingSource_ListChanged(sender As Object, e As ComponentModel.ListChangedEventArgs) Handles T入庫出庫伝票データBindingSource.ListChanged
        If e.ListChangedType = ComponentModel.ListChangedType.ItemAdded AndAlso DirectCast(Me.T入庫出庫伝票データBindingSource(e.NewIndex), DataRowView).IsNew Then
            Me.T入庫出庫伝票データBindingSource.Position = e.NewIndex
        End If
    End Sub

    ''' <summary>
    ''' The navigator then deletes the voucher. Its lines (the 仕入明細 tab shows only these) go first, as the database
    ''' refuses lines without their voucher; the database changes at the next save.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        Do While Me.T入庫出庫明細データBindingSource.Count > 0
            Me.T入庫出庫明細データBindingSource.RemoveAt(0)
        Loop
    End Sub

    ''' <summary>
    ''' Filter expression for the rows of one voucher.
    ''' </summary>
    Private Function 伝票番号条件(伝票番号 As String) As String
        Return "伝票番号 = '" & 伝票番号.Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' Shows the lines of one voucher (detail grid and the 仕入明細 tab) and that voucher's totals.
    ''' </summary>
    Private Sub 明細合計表示(伝票番号 As String)
        Me.Q仕入入庫明細抽出TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入入庫明細抽出, 伝票番号)
        ' The line being edited is ended and the first line made current before the filter changes: Mono keeps the
        ' position, past the last line when the next voucher has fewer.
        Me.T入庫出庫明細データBindingSource.EndEdit()
        Me.T入庫出庫明細データBindingSource.Position = 0
        Me.T入庫出庫明細データBindingSource.Filter = 伝票番号条件(伝票番号)

        Me.Q仕入入庫伝票合計抽出TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入入庫伝票合計抽出)
        Me.Q仕入入庫伝票合計抽出BindingSource.Filter = 伝票番号条件(伝票番号)
        ' A voucher that is not saved has no totals.
        結び付いた欄を出す(仕入伝票, Me.Q仕入入庫伝票合計抽出BindingSource, Me.Q仕入入庫伝票合計抽出BindingSource.Count = 0)
    End Sub

    Private Sub 検索Button_Click(sender As Object, e As EventArgs) Handles 検索Button.Click
        Dim 伝票番号 As String = 伝票番号ComboBox.Text
        ' The number box is bound to the current voucher, so leaving it has already written the
        ' typed number into that voucher. Cancelling the edit restores the voucher before the
        ' search moves away from it.
        Me.T入庫出庫伝票データBindingSource.CancelEdit()

        Dim index As Integer = Me.T入庫出庫伝票データBindingSource.Find("伝票番号", 伝票番号)
        If index >= 0 Then
            Me.T入庫出庫伝票データBindingSource.Position = index
        End If
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Cursor = Cursors.WaitCursor

        Me.Validate()
        Me.T入庫出庫伝票データBindingSource.EndEdit()
        Me.T入庫出庫明細データBindingSource.EndEdit()
        ' Inserts go header first, deletes detail first, following the relation between the tables.
        Me.TableAdapterManager.UpdateAll(Me.__VisualBasic汎用売上帳_SQLDataSet)
        ' The number list shows the vouchers saved. Refilling it puts its first number into the number box, which then
        ' reads its voucher's number again.
        Me.Q仕入入庫伝票TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入入庫伝票)
        伝票番号ComboBox.DataBindings("Text").ReadValue()

        明細合計表示(伝票番号ComboBox.Text)
        Cursor = Cursors.Default

        MsgBox("  保存しました。  ", vbInformation)
    End Sub

    Private Sub 分類コードComboBox_TextChanged(sender As Object, e As EventArgs) Handles 分類コードComboBox.TextChanged
        Cursor = Cursors.WaitCursor
        Dim num As Integer
        ' The product list is refilled only when the category text parses as an integer.
        If Integer.TryParse(分類コードComboBox.Text, num) Then
            Q商品抽出TableAdapter.Fill(__VisualBasic汎用売上帳_SQLDataSet.Q商品抽出, num)
        End If

        商品抽出ComboBox.DataSource = __VisualBasic汎用売上帳_SQLDataSet.Q商品抽出
        Cursor = Cursors.Default
    End Sub

    Private Sub 商品抽出ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 商品抽出ComboBox.SelectedIndexChanged
        'ComboBoxで選択されている行のデータを取得
        Dim drv As DataRowView = DirectCast(商品抽出ComboBox.SelectedItem, DataRowView)
        If drv Is Nothing Then
            Exit Sub
        End If

        商品名TextBox.Text = Convert.ToString(drv("商品名"))
        分類名TextBox.Text = Convert.ToString(drv("分類名"))

        ' A line already holding this product keeps its own price; this combo also changes when
        ' a saved line is shown, and its price must not be overwritten then.
        Dim 明細 As DataRowView = TryCast(T入庫出庫明細データBindingSource.Current, DataRowView)
        If 明細 IsNot Nothing AndAlso 明細("入庫商品コード").Equals(drv("商品コード")) Then
            仕入価格TextBoxダミー.Text = Convert.ToString(明細("仕入価格"))
        Else
            '仕入価格ダミーに評価価格を反映
            仕入価格TextBoxダミー.Text = Convert.ToString(drv("評価価格"))
        End If
    End Sub

    ''' <summary>
    ''' The line total is the price dummy times the quantity, e.g. 800 × 3 gives 2,400.
    ''' </summary>
    Private Sub 入庫数量ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 入庫数量ComboBox.SelectedIndexChanged
        If 仕入価格TextBoxダミー.Text = "" Then
            Exit Sub
        End If
        '仕入価格 × 数量
        仕入合計TextBox.Text = Val(仕入価格TextBoxダミー.Text) * Val(入庫数量ComboBox.Text)
    End Sub

    ''' <summary>
    ''' An empty price dummy becomes 0, so the bound price always holds a number.
    ''' </summary>
    Private Sub 仕入価格TextBoxダミー_TextChanged(sender As Object, e As EventArgs) Handles 仕入価格TextBoxダミー.TextChanged
        If 仕入価格TextBoxダミー.Text = "" Then
            仕入価格TextBox.Text = 0
        Else
            仕入価格TextBox.Text = 仕入価格TextBoxダミー.Text
        End If
        ' The bound box is read-only and never loses focus, so its value is written to the line here.
        If T入庫出庫明細データBindingSource.Current IsNot Nothing Then 仕入価格TextBox.DataBindings("Text").WriteValue()
        仕入合計TextBox.Text = Val(仕入価格TextBoxダミー.Text) * Val(入庫数量ComboBox.Text)
    End Sub

    Private Sub 仕入合計TextBox_TextChanged(sender As Object, e As EventArgs) Handles 仕入合計TextBox.TextChanged
        If 仕入合計TextBox.Text = "" Then
            Exit Sub
        End If
        '３桁ごとに","を表示する。
        ' Formatted text formats to itself, so the change made here ends the repeat.
        仕入合計TextBox.Text = String.Format("{0:#,0}", CLng(仕入合計TextBox.Text))
    End Sub

    ''' <summary>
    ''' An empty adjustment dummy becomes 0, so the adjustment field always holds a number.
    ''' </summary>
    Private Sub 仕入調整額TextBoxダミー_TextChanged(sender As Object, e As EventArgs) Handles 仕入調整額TextBoxダミー.TextChanged
        '仕入調整額ダミーテキストの空判定
        If 仕入調整額TextBoxダミー.Text = "" Then
            仕入調整額TextBox.Text = 0
        Else
            仕入調整額TextBox.Text = 仕入調整額TextBoxダミー.Text
        End If
        ' The bound box is read-only and never loses focus, so its value is written to the voucher here when its amount
        ' differs from the voucher's (an empty field counts as 0).
        Dim 伝票 As DataRowView = TryCast(T入庫出庫伝票データBindingSource.Current, DataRowView)
        If 伝票 IsNot Nothing AndAlso Val(Convert.ToString(伝票("仕入調整額"))) <> Val(仕入調整額TextBox.Text) Then 仕入調整額TextBox.DataBindings("Text").WriteValue()
    End Sub

    Private Sub 伝票番号ComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 伝票番号ComboBox.DrawItem
        コンボ描画(sender, e, "伝票番号", "取引先名")
    End Sub

    Private Sub 仕入先コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 仕入先コードComboBox.DrawItem
        コンボ描画(sender, e, "取引先コード", "取引先名")
    End Sub

    Private Sub 仕入担当者コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 仕入担当者コードComboBox.DrawItem
        コンボ描画(sender, e, "担当者コード", "担当者名")
    End Sub

    Private Sub 分類コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 分類コードComboBox.DrawItem
        コンボ描画(sender, e, "分類コード", "分類名")
    End Sub

    Private Sub 商品抽出ComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 商品抽出ComboBox.DrawItem
        コンボ描画(sender, e, "商品コード", "商品名")
    End Sub

    Private Sub 新規登録Button2_Click(sender As Object, e As EventArgs) Handles 新規登録Button2.Click
        ' The voucher is committed first; the new line belongs to it.
        Me.Validate()
        Me.T入庫出庫伝票データBindingSource.EndEdit()
        Dim 伝票番号 As String = DirectCast(Me.T入庫出庫伝票データBindingSource.Current, DataRowView)("伝票番号")
        Me.T入庫出庫明細データBindingSource.Filter = 伝票番号条件(伝票番号)

        Dim 明細 As DataRowView = DirectCast(Me.T入庫出庫明細データBindingSource.AddNew(), DataRowView)
        明細("伝票番号") = 伝票番号
        ' Both check columns are NOT NULL; a purchase line is a stock receipt.
        明細("入庫チェック") = True
        明細("出庫チェック") = False
        ' Under Mono AddNew leaves the position on the line that was current.
        Me.T入庫出庫明細データBindingSource.Position = Me.T入庫出庫明細データBindingSource.IndexOf(明細)
        ' No product is picked yet and the price starts empty, so picking any product (even the one
        ' the list still shows) fills the price and writes it to the new line.
        商品抽出ComboBox.SelectedIndex = -1
        仕入価格TextBoxダミー.Text = ""
    End Sub

    Private Sub 変更Button2_Click(sender As Object, e As EventArgs) Handles 変更Button2.Click
        ' Commits the edited line to the table; 保存 writes it to the database.
        Me.Validate()
        Me.T入庫出庫明細データBindingSource.EndEdit()
    End Sub

    Private Sub 削除Button2_Click(sender As Object, e As EventArgs) Handles 削除Button2.Click
        If MsgBox("      　　このデータを削除しますか？", vbYesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        ' This only marks the line deleted in the table. The database changes at the next save.
        Me.T入庫出庫明細データBindingSource.RemoveCurrent()
    End Sub

    Private Sub クリアButton2_Click(sender As Object, e As EventArgs) Handles クリアButton2.Click
        ' The unbound boxes are blanked first; CancelEdit then shows the line's stored values
        ' again in the bound boxes (and drops a line that was just added).
        仕入価格TextBoxダミー.Text = ""
        仕入合計TextBox.Text = ""
        商品名TextBox.Text = ""
        分類名TextBox.Text = ""
        Me.T入庫出庫明細データBindingSource.CancelEdit()
    End Sub

    ''' <summary>
    ''' Selects, on the 仕入明細 tab, the line that the detail grid's current row shows.
    ''' </summary>
    Private Sub 明細を開く()
        Dim dgvr As DataGridViewRow = Me.Q仕入入庫明細抽出DataGridView.CurrentRow
        If dgvr Is Nothing Then Exit Sub

        Me.選択行TextBox.Text = dgvr.Cells("明細番号DataGridViewTextBoxColumn").Value
        Dim index As Integer = Me.T入庫出庫明細データBindingSource.Find("明細番号", CInt(Me.選択行TextBox.Text))
        If index >= 0 Then
            Me.T入庫出庫明細データBindingSource.Position = index
            ' Then the line's category, whose product list holds the line's product; refilling the list puts its
            ' first product into the product box, which then reads the line's again. The line's boxes are held
            ' meanwhile, so that the first product's price is not written to the line.
            Me.T入庫出庫明細データBindingSource.SuspendBinding()
            分類コードComboBox.Text = Convert.ToString(DirectCast(dgvr.DataBoundItem, DataRowView)("分類コード"))
            Me.T入庫出庫明細データBindingSource.ResumeBinding()
            商品抽出ComboBox.DataBindings("Text").ReadValue()
            Me.タブインデックス.SelectedIndex = 1
        End If
    End Sub

    Private Sub Q仕入入庫明細抽出DataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Q仕入入庫明細抽出DataGridView.CellDoubleClick
        明細を開く()
    End Sub

    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        明細を開く()
    End Sub

    ''' <summary>
    ''' Enter shows a date box's calendar. Leave hides it, unless focus went to the calendar.
    ''' </summary>
    Private Sub 発注日付TextBox_Enter(sender As Object, e As EventArgs) Handles 発注日付TextBox.Enter
        MonthCalendar1.Visible = True
    End Sub

    Private Sub 発注日付TextBox_Leave(sender As Object, e As EventArgs) Handles 発注日付TextBox.Leave
        If ActiveControl IsNot MonthCalendar1 Then MonthCalendar1.Visible = False
    End Sub

    Private Sub 仕入日付TextBox_Enter(sender As Object, e As EventArgs) Handles 仕入日付TextBox.Enter
        MonthCalendar2.Visible = True
    End Sub

    Private Sub 仕入日付TextBox_Leave(sender As Object, e As EventArgs) Handles 仕入日付TextBox.Leave
        If ActiveControl IsNot MonthCalendar2 Then MonthCalendar2.Visible = False
    End Sub

    Private Sub 支払予定日TextBox_Enter(sender As Object, e As EventArgs) Handles 支払予定日TextBox.Enter
        MonthCalendar3.Visible = True
    End Sub

    Private Sub 支払予定日TextBox_Leave(sender As Object, e As EventArgs) Handles 支払予定日TextBox.Leave
        If ActiveControl IsNot MonthCalendar3 Then MonthCalendar3.Visible = False
    End Sub

    Private Sub MonthCalendar1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        日付選択(発注日付TextBox, MonthCalendar1, e.Start)
    End Sub

    Private Sub MonthCalendar2_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar2.DateSelected
        日付選択(仕入日付TextBox, MonthCalendar2, e.Start)
    End Sub

    Private Sub MonthCalendar3_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar3.DateSelected
        日付選択(支払予定日TextBox, MonthCalendar3, e.Start)
    End Sub

    Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
        'アクセス・アプリケーションのオブジェクトを取得
        Dim strPath As String = My.Application.Info.DirectoryPath & "\「VisualBasic汎用売上帳」印刷プロジェクト.accdb"
        Dim objApp = CreateObject("Access.Application")

        Me.Cursor = Cursors.WaitCursor

        'アクセス・アプリケーションを開く
        With objApp
            .OpenCurrentDataBase(strPath)
            .DoCmd.OpenForm("F仕入入庫伝票")
        End With

        'オブジェクト参照の開放
        objApp = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub メール送信Button_Click(sender As Object, e As EventArgs) Handles メール送信Button.Click
        '仕入先へのメールを署名入りで作成する
        デスクトップで開く("mailto:" & ＥメールTextBox.Text & "?body=" & Uri.EscapeDataString(メール署名TextBox.Text))
    End Sub

    Private Sub フォルダを開くLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles フォルダを開くLinkLabel.LinkClicked
        '指定フォルダを開く
        System.Diagnostics.Process.Start("C:\Photos\PDF")
    End Sub

    Private Sub 電卓LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 電卓LinkLabel.LinkClicked
        '電卓を開く
        Process.Start("calc.exe")
    End Sub

End Class
