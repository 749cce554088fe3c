Option Compare Text

Partial Public Class 売上出庫伝票
    Inherits System.Windows.Forms.Form

    Private Sub 売上出庫伝票_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An empty number or date box writes a null (see 空欄をNullにする).
        For Each page As Control In {TabPage1, TabPage2}
            For Each c As Control In page.Controls
                For Each b As Binding In c.DataBindings
                    AddHandler b.Parse, AddressOf 空欄をNullにする
                    AddHandler b.Parse, AddressOf 編集を始める
                Next
            Next
        Next

        ' The combo lists are filled before the voucher tables: once a voucher is current, a list
        ' that is refilled would put its first entry into the bound combo's text.
        Me.Q売上出庫伝票TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上出庫伝票)
        Me.Q取引先マスターコンボTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q取引先マスターコンボ)
        Me.Q納品先マスターコンボTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q納品先マスターコンボ)
        Me.Q担当者マスターコンボTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q担当者マスターコンボ)
        Me.T消費税率マスターTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T消費税率マスター)
        Me.Q掛け率マスターコンボTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q掛け率マスターコンボ)
        Me.Q分類マスターコンボTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q分類マスターコンボ)
        Me.T会社情報TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T会社情報)
        Me.Q売上最終コードTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上最終コード)
        ' Purchase vouchers share the table: this screen shows those whose number begins with 売上頭文字, as Q売上出庫伝票 does.
        Me.T入庫出庫伝票データBindingSource.Filter = "伝票番号 LIKE '" & Convert.ToString(Me.__VisualBasic汎用売上帳_SQLDataSet.T会社情報(0)("売上頭文字")).Replace("'", "''") & "*'"
        Me.T入庫出庫伝票データTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T入庫出庫伝票データ)
        Me.T入庫出庫明細データTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T入庫出庫明細データ)
    End Sub

    ''' <summary>
    ''' Each voucher shown (Load, moves, 検索, 新規登録, 削除) shows its own lines, totals and discount, and the names
    ''' beside its codes (none where it has no code).
    ''' </summary>
    Private Sub T入庫出庫伝票データBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles T入庫出庫伝票データBindingSource.CurrentChanged
        Dim 伝票 As DataRowView = TryCast(Me.T入庫出庫伝票データBindingSource.Current, DataRowView)
        If 伝票 Is Nothing Then Exit Sub
        明細合計表示(Convert.ToString(伝票("伝票番号")))
        売上値引額TextBoxダミー.Text = Convert.ToString(伝票("値引額"))
        For Each コード As ComboBox In {取引先コードComboBox, 納品先コードComboBox, 売上担当者コードComboBox}
            結び付いた欄を出す(TabPage1, コード.DataSource, IsDBNull(伝票(コード.DataBindings("Text").BindingMemberInfo.BindingField)))
        Next
    End Sub

    ''' <summary>
    ''' A voucher just added (新規登録) is the one shown; Mono's AddNew leaves the position on the voucher that was current.
    ''' </summary>
    Private Sub T入庫出庫伝票データBindingSource_ListChanged(sender As Object, e As ComponentModel.ListChangedEventArgs) Handles T入庫出庫伝票データBindingSource.ListChanged
        If e.ListChangedType = ComponentModel.ListChangedType.ItemAdded AndAlso DirectCast(Me.T入庫出庫伝票データBindingSource(e.NewIndex), DataRowView).IsNew Then
            Me.T入庫出庫伝票データBindingSource.Position = e.NewIndex
        End If
    End Sub

    ''' <summary>
    ''' The code fills these two bound boxes, so their text goes to the row when its amount differs from the row's
    ''' (an empty field counts as 0). .NET writes every bound box at EndEdit; Mono writes a box only when it is left.
    ''' </summary>
    Private Sub 代入TextBox_TextChanged(sender As Object, e As EventArgs) Handles 販売価格TextBox.TextChanged, 売上値引額TextBox.TextChanged
        Dim b As Binding = DirectCast(sender, Control).DataBindings("Text")
        Dim 行 As DataRowView = TryCast(DirectCast(b.DataSource, BindingSource).Current, DataRowView)
        If 行 IsNot Nothing AndAlso Val(Convert.ToString(行(b.BindingMemberInfo.BindingField))) <> Val(b.Control.Text) Then
            b.WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Fills the detail grid with the lines of one voucher, shows that voucher's totals and limits
    ''' the 売上明細 tab to its lines.
    ''' </summary>
    Private Sub 明細合計表示(伝票番号 As String)
        Me.Q売上出庫明細抽出TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上出庫明細抽出, 伝票番号)
        Me.Q売上出庫伝票合計抽出TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上出庫伝票合計抽出)
        ' The filter leaves the totals empty for a voucher that is not saved.
        Dim 条件 As String = "伝票番号 = '" & 伝票番号.Replace("'", "''") & "'"
        Me.Q売上出庫伝票合計抽出BindingSource.Filter = 条件
        結び付いた欄を出す(TabPage1, Me.Q売上出庫伝票合計抽出BindingSource, Me.Q売上出庫伝票合計抽出BindingSource.Count = 0)
        ' The line being edited is ended and the first line made current before the filter changes: Mono keeps the
        ' position, past the last line when the next voucher has fewer.
        Me.T入庫出庫明細データBindingSource.EndEdit()
        Me.T入庫出庫明細データBindingSource.Position = 0
        Me.T入庫出庫明細データBindingSource.Filter = 条件
    End Sub

    ''' <summary>
    ''' Moves to the voucher whose number is in 伝票番号ComboBox (売上値引明細当期/累積 set the text and
    ''' click this button). When no voucher has that number, the current one stays.
    ''' </summary>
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

    Private Sub 最初へButton_Click(sender As Object, e As EventArgs) Handles 最初へButton.Click
        Me.T入庫出庫伝票データBindingSource.MoveFirst()
    End Sub

    Private Sub 前へButton_Click(sender As Object, e As EventArgs) Handles 前へButton.Click
        Me.T入庫出庫伝票データBindingSource.MovePrevious()
    End Sub

    Private Sub 次へButton_Click(sender As Object, e As EventArgs) Handles 次へButton.Click
        Me.T入庫出庫伝票データBindingSource.MoveNext()
    End Sub

    Private Sub 最後へButton_Click(sender As Object, e As EventArgs) Handles 最後へButton.Click
        Me.T入庫出庫伝票データBindingSource.MoveLast()
    End Sub

    Private Sub 新規登録Button_Click(sender As Object, e As EventArgs) Handles 新規登録Button.Click
        ' The new voucher's number is typed into 伝票番号ComboBox.
        Dim 伝票 As DataRowView = DirectCast(Me.T入庫出庫伝票データBindingSource.AddNew(), DataRowView)
        伝票("入力日") = Today
        入力日TextBox.DataBindings("Text").ReadValue()
    End Sub

    Private Sub 変更Button_Click(sender As Object, e As EventArgs) Handles 変更Button.Click
        ' Commits the edited voucher to the table; 保存 writes it to the database.
        Me.Validate()
        Me.T入庫出庫伝票データBindingSource.EndEdit()
    End Sub

    Private Sub 削除Button_Click(sender As Object, e As EventArgs) Handles 削除Button.Click
        If MsgBox("      　　このデータを削除しますか？", vbYesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The voucher's lines (the 売上明細 tab shows only these) go with it, as the database refuses
        ' lines without their voucher. This only marks the rows deleted in the tables. The database
        ' changes at the next save.
        Do While Me.T入庫出庫明細データBindingSource.Count > 0
            Me.T入庫出庫明細データBindingSource.RemoveAt(0)
        Loop
        Me.T入庫出庫伝票データBindingSource.RemoveCurrent()
    End Sub

    Private Sub クリアButton_Click(sender As Object, e As EventArgs) Handles クリアButton.Click
        ' CancelEdit shows the voucher's stored values again (and drops a voucher just added).
        売上値引額TextBoxダミー.Text = ""
        Me.T入庫出庫伝票データBindingSource.CancelEdit()
    End Sub

    Private Sub 入力Button_Click(sender As Object, e As EventArgs) Handles 入力Button.Click
        '入力日に本日の日付を入れる
        入力日TextBox.Text = Today.ToString("yyyy/MM/dd")
        入力日TextBox.DataBindings("Text").WriteValue()
    End Sub

    Private Sub 新規登録Button2_Click(sender As Object, e As EventArgs) Handles 新規登録Button2.Click
        ' The voucher and the line being entered are committed first, so that the line's voucher
        ' exists when both are saved, and the 売上明細 tab is limited to its lines, which the new
        ' line joins.
        Me.Validate()
        Me.T入庫出庫伝票データBindingSource.EndEdit()
        Me.T入庫出庫明細データBindingSource.EndEdit()
        明細合計表示(伝票番号ComboBox.Text)

        Dim 明細 As DataRowView = DirectCast(Me.T入庫出庫明細データBindingSource.AddNew(), DataRowView)
        ' The new line is the last one; Mono leaves the position on the first line after a second
        ' AddNew, so the boxes would show and edit that line instead.
        Me.T入庫出庫明細データBindingSource.MoveLast()
        明細("伝票番号") = 伝票番号ComboBox.Text
        ' Both check columns are NOT NULL; a sales line is a stock issue.
        明細("入庫チェック") = False
        明細("出庫チェック") = True
        伝票番号TextBox.DataBindings("Text").ReadValue()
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
        標準価格TextBoxダミー.Text = ""
        販売価格TextBoxダミー.Text = ""
        売上合計TextBox.Text = ""
        商品名TextBox.Text = ""
        分類名TextBox.Text = ""
        Me.T入庫出庫明細データBindingSource.CancelEdit()
    End Sub

    ''' <summary>
    ''' Selects, on the 売上明細 tab, the line that the detail grid's current row shows.
    ''' </summary>
    Private Sub 明細を開く()
        Dim dgvr As DataGridViewRow = Me.Q売上出庫明細抽出DataGridView.CurrentRow
        If dgvr Is Nothing Then Exit Sub

        Me.選択行TextBox.Text = dgvr.Cells("明細番号DataGridViewTextBoxColumn").Value
        Dim index As Integer = Me.T入庫出庫明細データBindingSource.Find("明細番号", CInt(Me.選択行TextBox.Text))
        If index >= 0 Then
            Me.T入庫出庫明細データBindingSource.Position = index
            ' Then the line's category, whose product list holds the line's product; refilling the list puts its
            ' first product into the product box, which then reads the line's again.
            分類コードComboBox.Text = Convert.ToString(DirectCast(dgvr.DataBoundItem, DataRowView)("分類コード"))
            商品抽出ComboBox.DataBindings("Text").ReadValue()
            Me.タブインデックス.SelectedIndex = 1
        End If
    End Sub

    Private Sub Q売上出庫明細抽出DataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Q売上出庫明細抽出DataGridView.CellDoubleClick
        明細を開く()
    End Sub

    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        明細を開く()
    End Sub

    Private Sub 伝票番号ComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 伝票番号ComboBox.DrawItem
        コンボ描画(sender, e, "伝票番号", "取引先名")
    End Sub

    Private Sub 取引先コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 取引先コードComboBox.DrawItem
        コンボ描画(sender, e, "取引先コード", "取引先名")
    End Sub

    Private Sub 納品先コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 納品先コードComboBox.DrawItem
        コンボ描画(sender, e, "取引先コード", "取引先名")
    End Sub

    Private Sub 売上担当者コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 売上担当者コードComboBox.DrawItem
        コンボ描画(sender, e, "担当者コード", "担当者名")
    End Sub

    ''' <summary>
    ''' Enter shows a date box's calendar. Leave hides it, unless focus went to the calendar (the
    ''' calendar is then the active control, though under Mono not yet Focused).
    ''' </summary>
    Private Sub 受注日付TextBox_Enter(sender As Object, e As EventArgs) Handles 受注日付TextBox.Enter
        MonthCalendar1.Visible = True
    End Sub

    Private Sub 受注日付TextBox_Leave(sender As Object, e As EventArgs) Handles 受注日付TextBox.Leave
        If ActiveControl IsNot MonthCalendar1 Then MonthCalendar1.Visible = False
    End Sub

    Private Sub 売上日付TextBox_Enter(sender As Object, e As EventArgs) Handles 売上日付TextBox.Enter
        MonthCalendar2.Visible = True
    End Sub

    Private Sub 売上日付TextBox_Leave(sender As Object, e As EventArgs) Handles 売上日付TextBox.Leave
        If ActiveControl IsNot MonthCalendar2 Then MonthCalendar2.Visible = False
    End Sub

    Private Sub 入金予定日TextBox_Enter(sender As Object, e As EventArgs) Handles 入金予定日TextBox.Enter
        MonthCalendar3.Visible = True
    End Sub

    Private Sub 入金予定日TextBox_Leave(sender As Object, e As EventArgs) Handles 入金予定日TextBox.Leave
        If ActiveControl IsNot MonthCalendar3 Then MonthCalendar3.Visible = False
    End Sub

    Private Sub MonthCalendar1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        日付選択(受注日付TextBox, MonthCalendar1, e.Start)
    End Sub

    Private Sub MonthCalendar2_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar2.DateSelected
        日付選択(売上日付TextBox, MonthCalendar2, e.Start)
    End Sub

    Private Sub MonthCalendar3_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar3.DateSelected
        日付選択(入金予定日TextBox, MonthCalendar3, e.Start)
    End Sub

    Private Sub 仕入伝票Button_Click(sender As Object, e As EventArgs) Handles 仕入伝票Button.Click
        仕入入庫伝票.Show()
    End Sub

    Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
        Dim AccessDB As String
        ' The print database must sit next to the executable.
        AccessDB = My.Application.Info.DirectoryPath & "\「VisualBasic汎用売上帳」印刷プロジェクト.accdb"

        ' Access アプリケーションオブジェクト生成
        Dim ObjApp = CreateObject("Access.Application")
        Me.Cursor = Cursors.WaitCursor
        With ObjApp
            ' アクセスを開く
            .OpenCurrentDataBase(AccessDB)
            '印刷用フォームを開く
            .DoCmd.OpenForm("F売上出庫伝票")
        End With

        ' オブジェクト変数を解放する
        ObjApp = Nothing

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub メール送信Button_Click(sender As Object, e As EventArgs) Handles メール送信Button.Click
        '取引先へのメールを署名入りで作成する
        デスクトップで開く("mailto:" & ＥメールTextBox.Text & "?body=" & Uri.EscapeDataString(メール署名TextBox.Text))
    End Sub

    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        ' メッセージボックス「処理を中止します。よろしいですか」で確認
        If MsgBox("　　処理を中止します。よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.No Then
            ' 「いいえ」が選択された場合、処理をキャンセル
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        '開いているフォームをすべて閉じる
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Dim f As Form = Application.OpenForms.Item(i)
            f.Close()
        Next
        Application.Exit()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

End Class
