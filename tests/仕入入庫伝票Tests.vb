''' <summary>
''' Drives the purchase slip screen through its own controls as a user would, then checks both what
''' the screen shows and the rows saved in the database. Each test rebuilds the data with マスターを用意する
''' or 伝票を用意する, opens the form, types with 入力 and 明細を入れる, and saves through 保存する, which answers the
''' confirmation box with OK. Selecting rows, double clicks and button clicks are raised through
''' PerformClick or reflection so the form's handlers run. Printing and mail are checked by reading
''' the log files named by ACCESS_STUB_LOG and DESKTOP_STUB_LOG.
''' </summary>
Public Class 仕入入庫伝票Tests

    ' 分類 1 の商品 101 (評価価格 600) と 102 (300)、分類 2 の商品 201 と 202 (5000)、仕入先 1 と 2、担当者 1
    Private Sub マスターを用意する()
        FreshDatabase()
        Sql("INSERT INTO T分類マスター (分類コード, 分類名, 分類名フリガナ) VALUES (1, N'文具', N'ブング')")
        Sql("INSERT INTO T分類マスター (分類コード, 分類名, 分類名フリガナ) VALUES (2, N'家具', N'カグ')")
        Sql("INSERT INTO T商品マスター (商品コード, 商品名, 標準価格, 評価価格, 分類コード, 税区分) VALUES (101, N'ボールペン', 1000, 600, 1, 1)")
        Sql("INSERT INTO T商品マスター (商品コード, 商品名, 標準価格, 評価価格, 分類コード, 税区分) VALUES (102, N'ノート', 500, 300, 1, 1)")
        Sql("INSERT INTO T商品マスター (商品コード, 商品名, 標準価格, 評価価格, 分類コード, 税区分) VALUES (201, N'机', 30000, 20000, 2, 1)")
        Sql("INSERT INTO T商品マスター (商品コード, 商品名, 標準価格, 評価価格, 分類コード, 税区分) VALUES (202, N'椅子', 8500, 5000, 2, 1)")
        Sql("INSERT INTO T取引先マスター (取引先コード, 取引先名, フリガナ, Ｅメール) VALUES (1, N'山田商店', N'ヤマダ', N'yamada@example.com')")
        Sql("INSERT INTO T取引先マスター (取引先コード, 取引先名, フリガナ, Ｅメール) VALUES (2, N'佐藤工業', N'サトウ', N'sato@example.com')")
        Sql("INSERT INTO T担当者マスター (担当者コード, 担当者名) VALUES (1, N'鈴木')")
    End Sub

    ' 伝票 S0001 (仕入先 2、当期の仕入日付) に 101 を 600 円で 3 個、102 を 300 円で 2 個
    Private Sub 伝票を用意する()
        マスターを用意する()
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 仕入日付, 仕入先コード) VALUES (N'S0001', @p0, 2)", #5/1/2026#)
        Sql("INSERT INTO T入庫出庫明細データ (伝票番号, 入庫商品コード, 入庫数量, 仕入価格, 入庫チェック, 出庫チェック) VALUES (N'S0001', 101, 3, 600, 1, 0)")
        Sql("INSERT INTO T入庫出庫明細データ (伝票番号, 入庫商品コード, 入庫数量, 仕入価格, 入庫チェック, 出庫チェック) VALUES (N'S0001', 102, 2, 300, 1, 0)")
    End Sub

    ' 仕入明細タブで、分類 → 商品 → 数量の順に明細を 1 行入れる
    Private Sub 明細を入れる(ByVal f As 仕入入庫伝票, ByVal 分類コード As String, ByVal 商品コード As String, ByVal 数量 As String)
        ' The detail tab is selected before the new-row button, in the order a user follows.
        f.タブインデックス.SelectedIndex = 1
        f.新規登録Button2.PerformClick()
        ' Category 1 narrows the product list to 101 and 102, as a test below checks.
        f.分類コードComboBox.Text = 分類コード
        入力(f.商品抽出ComboBox, 商品コード)
        入力(f.入庫数量ComboBox, 数量)
    End Sub

    Private Function 検索して開く(ByVal 伝票番号 As String) As 仕入入庫伝票
        Dim f As New 仕入入庫伝票()
        f.Show()
        f.伝票番号ComboBox.Text = 伝票番号
        f.検索Button.PerformClick()
        Return f
    End Function

    Private Function 明細番号(ByVal f As 仕入入庫伝票) As Integer
        ' The current detail row's number tells which detail the form moved to or is about to
        ' delete.
        Return DirectCast(f.T入庫出庫明細データBindingSource.Current, DataRowView)("明細番号")
    End Function

    Private Function 伝票番号(ByVal f As 仕入入庫伝票) As String
        Return DirectCast(f.T入庫出庫伝票データBindingSource.Current, DataRowView)("伝票番号")
    End Function

    ' 人が仕入伝票タブの一覧の行をダブルクリックしたときと同じ
    Private Sub ダブルクリック(ByVal f As 仕入入庫伝票, ByVal row As Integer)
        f.タブインデックス.SelectedIndex = 0
        Dim grid = f.Q仕入入庫明細抽出DataGridView
        grid.CurrentCell = grid(0, row)
        ' OnCellDoubleClick is protected, so it is invoked by reflection with the cell position to
        ' run the form's double-click handler as a mouse double click would.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    Private Function 保存する(ByVal f As 仕入入庫伝票) As String
        ' Each save shows a message box; answering OK lets the click return, and the box text is
        ' handed back for checks such as 保存しました.
        Return AnswerMessageBox(DialogResult.OK, AddressOf f.保存Button.PerformClick)
    End Function

    ' action の後でスタンドイン (デスクトップの起動役 / Access) が書いたログを返す
    Private Function ログ(ByVal 変数 As String, ByVal action As Action) As String
        Dim ファイル = Environment.GetEnvironmentVariable(変数)
        ' The old log is deleted first, so a file found afterwards can only come from this action.
        IO.File.Delete(ファイル)
        action()
        ' Polls up to 50 times at 100 ms, about five seconds, until the file ends with a line
        ' feed; the read after the loop throws if the file never appeared.
        For i = 1 To 50
            If IO.File.Exists(ファイル) AndAlso IO.File.ReadAllText(ファイル).EndsWith(vbLf) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return IO.File.ReadAllText(ファイル).TrimEnd()
    End Function

    <Fact>
    Public Sub 伝票を出したまま新規追加して保存し番号を入れて検索すると前の伝票が出る()
        伝票を用意する()
        Dim f As New 仕入入庫伝票()
        f.Show()
        ' A new slip is added while S0001 is shown; the asserts below confirm S0001 kept supplier
        ' 2.
        f.BindingNavigatorAddNewItem.PerformClick()
        入力(f.伝票番号ComboBox, "S0002")
        入力(f.仕入先コードComboBox, "1")
        明細を入れる(f, "1", "101", "3")
        明細を入れる(f, "1", "102", "2")
        Assert.Contains("保存しました", 保存する(f))
        Assert.Equal(1, CInt(Sql("SELECT 仕入先コード FROM T入庫出庫伝票データ WHERE 伝票番号 = @p0", "S0002")))
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫明細データ WHERE 伝票番号 = @p0 AND 入庫チェック = 1", "S0002")))
        ' 600 × 3 + 300 × 2 = 2400, the same total S0001 later shows as its value.
        Assert.Equal(600 * 3 + 300 * 2, CInt(Sql("SELECT SUM(仕入価格 * 入庫数量) FROM T入庫出庫明細データ WHERE 伝票番号 = @p0", "S0002")))
        Assert.Equal(2, CInt(Sql("SELECT 仕入先コード FROM T入庫出庫伝票データ WHERE 伝票番号 = @p0", "S0001")))
        ' 番号の一覧に保存した伝票が入る
        Assert.Contains("S0002", f.伝票番号ComboBox.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("伝票番号"))))
        Assert.Equal("S0002", f.伝票番号ComboBox.Text)

        f.タブインデックス.SelectedIndex = 0
        入力(f.伝票番号ComboBox, "S0001")
        ' Searching S0001 after the save must bring back the earlier slip with both details.
        f.検索Button.PerformClick()
        Assert.Equal("S0001", 伝票番号(f))
        Assert.Equal(2, f.Q仕入入庫明細抽出DataGridView.Rows.Count)
        Assert.Equal("2400", f.仕入価額TextBox.Text)
        保存する(f)
        f.Close()
        ' Saving again and closing must not add a second S0002.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫伝票データ WHERE 伝票番号 = @p0", "S0002")))
    End Sub

    <Fact>
    Public Sub 分類で商品が絞られ商品で名前と評価価格が入り仕入合計は価格と数量の積()
        マスターを用意する()
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号) VALUES (N'S0001')")
        Dim f = 検索して開く("S0001")
        明細を入れる(f, "1", "101", "3")
        Assert.Equal({"101", "102"}, f.商品抽出ComboBox.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("商品コード"))).ToArray())
        Assert.Equal("ボールペン", f.商品名TextBox.Text)
        Assert.Equal("文具", f.分類名TextBox.Text)
        Assert.Equal("600", f.仕入価格TextBox.Text)
        ' 600 × 3 = 1,800, shown with a thousands separator.
        Assert.Equal("1,800", f.仕入合計TextBox.Text)

        ' 価格を直すと合計も直り、消すと価格は 0 になる
        f.仕入価格TextBoxダミー.Text = "700"
        ' 700 × 3 = 2,100.
        Assert.Equal("2,100", f.仕入合計TextBox.Text)
        f.仕入価格TextBoxダミー.Text = ""
        ' Clearing the entry field leaves 0 in the bound price rather than an empty value.
        Assert.Equal("0", f.仕入価格TextBox.Text)

        ' 調整額も消すと 0 になる
        f.仕入調整額TextBoxダミー.Text = "500"
        f.仕入調整額TextBoxダミー.Text = ""
        Assert.Equal("0", f.仕入調整額TextBox.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub 開くとダブルクリックで一覧の行の明細にその分類と商品と価格で移る()
        伝票を用意する()
        Sql("INSERT INTO T入庫出庫明細データ (伝票番号, 入庫商品コード, 入庫数量, 仕入価格, 入庫チェック, 出庫チェック) VALUES (N'S0001', 202, 2, 4800, 1, 0)")
        Dim f = 検索して開く("S0001")
        Dim grid = f.Q仕入入庫明細抽出DataGridView
        grid.CurrentCell = grid(0, 1)
        ' 開く moves to the detail tab on the grid's current row, row 1, and the shown detail number
        ' must match that row's 明細番号 column.
        f.開くButton.PerformClick()
        Assert.Equal(1, f.タブインデックス.SelectedIndex)
        Assert.Equal(CInt(grid(grid.Columns("明細番号DataGridViewTextBoxColumn").Index, 1).Value), 明細番号(f))

        ダブルクリック(f, 2)
        Assert.Equal(1, f.タブインデックス.SelectedIndex)
        Assert.Equal({"2", "椅子", "4800", "9,600"}, {f.分類コードComboBox.Text, f.商品名TextBox.Text, f.仕入価格TextBox.Text, f.仕入合計TextBox.Text})
        入力(f.入庫数量ComboBox, "4")
        ' 4800 × 4 = 19,200.
        Assert.Equal("19,200", f.仕入合計TextBox.Text)
        保存する(f)
        f.Close()
        ' Product 102 keeps price 300 after the save, so editing one detail leaves the others as
        ' they were.
        Assert.Equal(300, CInt(Sql("SELECT 仕入価格 FROM T入庫出庫明細データ WHERE 入庫商品コード = 102")))
    End Sub

    <Fact>
    Public Sub ナビゲーターで移るとその伝票の明細と合計と名前が出て仕入頭文字の伝票だけに届く()
        伝票を用意する()
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 仕入先コード, 仕入担当者コード, 仕入調整額) VALUES (N'S0002', 1, 1, 100)")
        Sql("INSERT INTO T入庫出庫明細データ (伝票番号, 入庫商品コード, 入庫数量, 仕入価格, 入庫チェック, 出庫チェック) VALUES (N'S0002', 201, 1, 20000, 1, 0)")
        ' U0001 is a sales slip; moving last still stops at S0002, so only slips starting with S
        ' are reached.
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号) VALUES (N'U0001')")
        Dim f As New 仕入入庫伝票()
        f.Show()
        ダブルクリック(f, 1)
        f.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("S0002", 伝票番号(f))
        Assert.Equal(1, f.Q仕入入庫明細抽出DataGridView.Rows.Count)
        ' S0002's value is 20000 × 1, with the staff name looked up from code 1 and adjustment
        ' 100.
        Assert.Equal({"20000", "鈴木", "100"}, {f.仕入価額TextBox.Text, f.仕入担当者名TextBox.Text, f.仕入調整額TextBoxダミー.Text})
        ダブルクリック(f, 0)
        Assert.Equal("机", f.商品名TextBox.Text)
        f.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("S0002", 伝票番号(f))
        f.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal(2, f.Q仕入入庫明細抽出DataGridView.Rows.Count)
        ' S0001 has no staff and no adjustment, so both show empty while its value is 2400.
        Assert.Equal({"2400", "", ""}, {f.仕入価額TextBox.Text, f.仕入担当者名TextBox.Text, f.仕入調整額TextBoxダミー.Text})
        保存する(f)
        ' Saving with the adjustment left empty keeps NULL in the database rather than 0.
        Assert.Equal(DBNull.Value, Sql("SELECT 仕入調整額 FROM T入庫出庫伝票データ WHERE 伝票番号 = @p0", "S0001"))
        f.BindingNavigatorAddNewItem.PerformClick()
        Assert.Equal("", f.仕入価額TextBox.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ナビゲーターの削除で伝票が明細ごと保存で消える()
        伝票を用意する()
        Dim f As New 仕入入庫伝票()
        f.Show()
        ' Deleting the slip and saving removes its details too, so both tables end empty.
        f.BindingNavigatorDeleteItem.PerformClick()
        Assert.Contains("保存しました", 保存する(f))
        f.Close()
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫伝票データ")))
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫明細データ")))
    End Sub

    <Fact>
    Public Sub 明細の削除はいいえで残りはいで消えて保存で削除される()
        伝票を用意する()
        Dim f = 検索して開く("S0001")
        f.タブインデックス.SelectedIndex = 1
        Dim 消す行 = 明細番号(f)
        ' No keeps both details; the returned text is the confirmation question.
        Assert.Contains("削除しますか", AnswerMessageBox(DialogResult.No, AddressOf f.削除Button2.PerformClick))
        Assert.Equal(2, f.T入庫出庫明細データBindingSource.Count)
        AnswerMessageBox(DialogResult.Yes, AddressOf f.削除Button2.PerformClick)
        Assert.Equal(1, f.T入庫出庫明細データBindingSource.Count)
        AnswerMessageBox(DialogResult.OK, AddressOf f.保存Button.PerformClick)
        f.Close()
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫明細データ")))
        ' The detail removed is the one that was current when the tab opened.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫明細データ WHERE 明細番号 = @p0", 消す行)))
    End Sub

    <Fact>
    Public Sub 仕入割戻明細当期の開くでその伝票が明細と合計付きで開く()
        伝票を用意する()
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 仕入日付) VALUES (N'S0002', @p0)", #6/1/2026#)
        Dim f As New 仕入割戻明細当期()
        f.Show()
        ' S0001 is found by its first cell, so the test does not depend on row order.
        Dim 行 = f.Q仕入割戻明細当期DataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "S0001")
        f.Q仕入割戻明細当期DataGridView.CurrentCell = 行.Cells(0)
        f.開くButton.PerformClick()
        ' 開く shows the slip form's default instance, reached through My.Forms.
        Dim 伝票 As 仕入入庫伝票 = Forms.仕入入庫伝票
        Assert.Equal("S0001", DirectCast(伝票.T入庫出庫伝票データBindingSource.Current, DataRowView)("伝票番号"))
        Assert.Equal(2, 伝票.Q仕入入庫明細抽出DataGridView.Rows.Count)
        Assert.Equal("2400", 伝票.仕入価額TextBox.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub 印刷はAccessに仕入入庫伝票のフォームを開かせる()
        伝票を用意する()
        Dim f = 検索して開く("S0001")
        Dim 開いた = ログ("ACCESS_STUB_LOG", AddressOf f.印刷Button.PerformClick).Split(vbTab)
        ' The log line splits on tab into the database path opened and the form name.
        Assert.EndsWith("「VisualBasic汎用売上帳」印刷プロジェクト.accdb", 開いた(0))
        Assert.Equal("F仕入入庫伝票", 開いた(1))
        f.Close()
    End Sub

    <Fact>
    Public Sub メール送信は仕入先あての署名入りメールをデスクトップに渡す()
        伝票を用意する()
        Sql("UPDATE T会社情報 SET メール署名 = @p0", "サンプル商事 山田")
        Dim f = 検索して開く("S0001")
        ' The mail goes to supplier 2's address with the company signature, escaped, as the body.
        Assert.Equal("mailto:sato@example.com?body=" & Uri.EscapeDataString("サンプル商事 山田"), ログ("DESKTOP_STUB_LOG", AddressOf f.メール送信Button.PerformClick))
        f.Close()
    End Sub
End Class
