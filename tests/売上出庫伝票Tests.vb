''' <summary>
''' Drives the sales voucher form end to end. The form has a voucher list tab at index 0 and a
''' detail tab at index 1. The helpers seed masters and vouchers, enter one detail line through the
''' combo boxes, double-click a list row, and save while answering the OK box. The tests then check
''' the fields on screen and the rows in the database after moves, searches, clears, deletes and new
''' entries.
''' </summary>
Public Class 売上出庫伝票Tests

    ' 分類 1 の商品 101 (標準価格 1000) と 102 (500)、分類 2 の商品 201 (30000) と 202 (8500)、取引先 1 と 2、担当者 1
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

    ' U0001 (取引先 1、納品先 2、担当者 1、値引 100): 101 を 3 個 1000 円、201 を 2 個 25000 円 (掛け率 90)
    ' U0002 (取引先 2 だけ): 102 を 1 個、2 個、202 を 1 個 8000 円 (掛け率 90)。仕入伝票 S0001 も同じ表にある
    Private Sub 伝票を用意する()
        マスターを用意する()
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 取引先コード, 納品先コード, 売上担当者コード, 値引額) VALUES (N'U0001', 1, 2, 1, 100)")
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 取引先コード) VALUES (N'U0002', 2)")
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 仕入先コード) VALUES (N'S0001', 1)")
        ' Each string holds voucher number, product code, quantity, saved sale price and rate.
        ' These lines are inserted with 出庫チェック 1 and 入庫チェック 0. Insert order fixes their 明細番号,
        ' which later tests rely on.
        For Each 明細 In {"U0001,101,3,1000,100", "U0001,201,2,25000,90", "U0002,102,1,500,100", "U0002,102,2,500,100", "U0002,202,1,8000,90"}
            Dim v = 明細.Split(","c)
            Sql("INSERT INTO T入庫出庫明細データ (伝票番号, 出庫商品コード, 出庫数量, 販売価格, 売上掛け率, 入庫チェック, 出庫チェック) VALUES (@p0, @p1, @p2, @p3, @p4, 0, 1)", v(0), v(1), v(2), v(3), v(4))
        Next
        ' A purchase line, flagged the other way round, so the sales screens should never show it.
        Sql("INSERT INTO T入庫出庫明細データ (伝票番号, 入庫商品コード, 入庫数量, 仕入価格, 入庫チェック, 出庫チェック) VALUES (N'S0001', 101, 1, 600, 1, 0)")
    End Sub

    ' 売上明細タブで、分類 → 商品 → 掛け率 → 数量の順に明細を 1 行入れる
    Private Sub 明細を入れる(ByVal f As 売上出庫伝票, ByVal 商品コード As String, ByVal 掛け率 As String, ByVal 数量 As String)
        ' Detail lines can only be added on tab 1, so the helper switches there before pressing
        ' the detail new button.
        f.タブインデックス.SelectedIndex = 1
        f.新規登録Button2.PerformClick()
        ' Category is set by Text directly, without leaving the field, before the product list is
        ' filtered by it.
        f.分類コードComboBox.Text = "1"
        入力(f.商品抽出ComboBox, 商品コード)
        入力(f.掛け率ComboBox, 掛け率)
        入力(f.出庫数量ComboBox, 数量)
    End Sub

    ' 人が売上伝票タブの一覧の行をダブルクリックしたときと同じ
    Private Sub ダブルクリック(ByVal f As 売上出庫伝票, ByVal row As Integer)
        f.タブインデックス.SelectedIndex = 0
        Dim grid = f.Q売上出庫明細抽出DataGridView
        ' The current cell is set first, so the double-click handler sees the same row a mouse
        ' click would have selected.
        grid.CurrentCell = grid(0, row)
        ' OnCellDoubleClick is protected, so reflection raises the event with the same row and
        ' column.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    Private Function 伝票番号(ByVal f As 売上出庫伝票) As String
        ' The shown voucher is the current row of the header binding source, not the number
        ' combo's text.
        Return DirectCast(f.T入庫出庫伝票データBindingSource.Current, DataRowView)("伝票番号")
    End Function

    ' 売上明細タブの分類、商品名、販売価格 (入力用と伝票の)、売上合計
    Private Function 明細の欄(ByVal f As 売上出庫伝票) As String()
        Return {f.分類コードComboBox.Text, f.商品名TextBox.Text, f.販売価格TextBoxダミー.Text, f.販売価格TextBox.Text, f.売上合計TextBox.Text}
    End Function

    Private Function 保存する(ByVal f As 売上出庫伝票) As String
        ' Returns the message text shown on save, which the tests search for "保存しました".
        Return AnswerMessageBox(DialogResult.OK, AddressOf f.保存Button.PerformClick)
    End Function

    <Fact>
    Public Sub 伝票を出したまま新規登録して保存し番号を入れて検索すると前の伝票が出る()
        伝票を用意する()
        Dim f As New 売上出庫伝票()
        f.Show()
        f.新規登録Button.PerformClick()
        入力(f.伝票番号ComboBox, "U0003")
        入力(f.取引先コードComboBox, "1")
        明細を入れる(f, "101", "80", "3")
        明細を入れる(f, "102", "100", "2")
        ' 101 at rate 80 gives 1000 × 80 / 100 = 800, and 800 × 3 = 2400. 102 at rate 100 gives
        ' 500 × 2 = 1000. Together that is 3400.
        Assert.Contains("保存しました", 保存する(f))
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫明細データ WHERE 伝票番号 = @p0", "U0003")))
        Assert.Equal(800 * 3 + 500 * 2, CInt(Sql("SELECT SUM(販売価格 * 出庫数量) FROM T入庫出庫明細データ WHERE 伝票番号 = @p0", "U0003")))
        ' Saving the new voucher must leave U0001's two existing lines untouched.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫明細データ WHERE 伝票番号 = @p0", "U0001")))
        ' 番号の一覧と最終伝票番号に保存した伝票が入る
        Assert.Contains("U0003", f.伝票番号ComboBox.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("伝票番号"))))
        Assert.Equal("U0003", f.最終データTextBox.Text)
        Assert.Equal("U0003", f.伝票番号ComboBox.Text)

        ' 出ている伝票 (U0003) の番号の欄に U0001 を入れて (欄を離れると伝票に書かれる) 検索する
        f.タブインデックス.SelectedIndex = 0
        入力(f.伝票番号ComboBox, "U0001")
        ' The search runs with U0001 typed into the number field of U0003 while it is shown. It
        ' has to load U0001 without renaming U0003.
        f.検索Button.PerformClick()
        Assert.Equal("U0001", 伝票番号(f))
        ' Header and list must follow the found voucher: customer 1 and two detail rows.
        Assert.Equal("1", f.取引先コードComboBox.Text)
        Assert.Equal(2, f.Q売上出庫明細抽出DataGridView.Rows.Count)
        Assert.Contains("保存しました", 保存する(f))
        f.Close()
        ' Exactly one U0003 header remains after the second save, so the search did not overwrite
        ' or duplicate it.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫伝票データ WHERE 伝票番号 = @p0", "U0003")))
    End Sub

    <Fact>
    Public Sub 別の分類の明細を開くとその分類と商品と保存した価格が出て明細の少ない伝票に移っても開ける()
        伝票を用意する()
        Dim f As New 売上出庫伝票()
        f.Show()
        f.タブインデックス.SelectedIndex = 1
        ' Next moves from U0001 to U0002. Row 2 of its list is product 202.
        f.次へButton.PerformClick()
        ダブルクリック(f, 2)
        Assert.Equal(1, f.タブインデックス.SelectedIndex)
        ' 202 has standard price 8500, and 8500 × 90 / 100 = 7650. The screen still shows the
        ' stored 8000 in both price fields, and 8000 × 1 as the total. The category combo switches
        ' to 2 on its own.
        Assert.Equal({"2", "椅子", "8000", "8000", "8000"}, 明細の欄(f))
        f.前へButton.PerformClick()
        ダブルクリック(f, 0)
        Assert.Equal({"1", "ボールペン", "1000", "1000", "3000"}, 明細の欄(f))
        保存する(f)
        f.Close()
        ' 開いた・通った明細の価格はどれも保存したまま
        Assert.Equal(3 * 1000 + 2 * 25000 + 500 + 2 * 500 + 8000, CInt(Sql("SELECT SUM(販売価格 * 出庫数量) FROM T入庫出庫明細データ WHERE 出庫チェック = 1")))
    End Sub

    <Fact>
    Public Sub クリアは出している伝票と明細の保存していない変更を取り消し残した変更は別の伝票に移っても保存される()
        伝票を用意する()
        Dim f As New 売上出庫伝票()
        f.Show()
        f.次へButton.PerformClick()
        入力(f.仕入備考TextBox, "メモ")
        ' Clearing drops the unsaved memo on U0002, so 備考 stays null.
        f.クリアButton.PerformClick()
        ダブルクリック(f, 0)
        入力(f.出庫数量ComboBox, "7")
        f.クリアButton2.PerformClick()
        入力(f.出庫数量ComboBox, "5")
        f.前へButton.PerformClick()
        保存する(f)
        f.Close()
        Assert.Equal(DBNull.Value, Sql("SELECT 備考 FROM T入庫出庫伝票データ WHERE 伝票番号 = @p0", "U0002"))
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫明細データ WHERE 出庫数量 = 7")))
        Assert.Equal(5, CInt(Sql("SELECT 出庫数量 FROM T入庫出庫明細データ WHERE 明細番号 = 3")))
    End Sub

    <Fact>
    Public Sub 移動と検索は売上頭文字の伝票だけに届く()
        伝票を用意する()
        Dim f As New 売上出庫伝票()
        f.Show()
        ' Last stops at U0002. S0001 sorts after it but is a purchase voucher and is never
        ' reached.
        f.最後へButton.PerformClick()
        Assert.Equal("U0002", 伝票番号(f))
        入力(f.伝票番号ComboBox, "S0001")
        ' Searching for a purchase number finds nothing, so the position stays on U0002. The
        ' binding source holds only the two U vouchers.
        f.検索Button.PerformClick()
        Assert.Equal("U0002", 伝票番号(f))
        Assert.Equal(2, f.T入庫出庫伝票データBindingSource.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub 出した伝票にない納品先や担当者や値引と新しい伝票の合計は空欄になる()
        伝票を用意する()
        Dim f As New 売上出庫伝票()
        f.Show()
        ' U0001 has a discount of 100, shown in the entry field.
        Assert.Equal("100", f.売上値引額TextBoxダミー.Text)
        f.次へButton.PerformClick()
        Assert.Equal("佐藤工業", f.取引先名TextBox.Text)
        ' U0002 has no delivery customer, staff member or discount. These fields must be cleared
        ' rather than keep U0001's values.
        Assert.Equal({"", "", ""}, {f.納品先名TextBox.Text, f.売上担当者名TextBox.Text, f.売上値引額TextBoxダミー.Text})
        f.前へButton.PerformClick()
        Assert.Equal({"佐藤工業", "鈴木", "100"}, {f.納品先名TextBox.Text, f.売上担当者名TextBox.Text, f.売上値引額TextBoxダミー.Text})
        保存する(f)
        ' The blank discount shown for U0002 must not be saved as 0.
        Assert.Equal(DBNull.Value, Sql("SELECT 値引額 FROM T入庫出庫伝票データ WHERE 伝票番号 = @p0", "U0002"))
        f.新規登録Button.PerformClick()
        ' A new voucher starts with an empty sales amount, not the previous voucher's total.
        Assert.Equal("", f.売上価額TextBox.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub 販売価格は標準価格に掛け率を掛けた値で売上合計は販売価格と数量の積()
        マスターを用意する()
        Dim f As New 売上出庫伝票()
        f.Show()
        f.新規登録Button.PerformClick()
        入力(f.伝票番号ComboBox, "U0001")
        明細を入れる(f, "101", "80", "3")
        Assert.Equal("ボールペン", f.商品名TextBox.Text)
        Assert.Equal("文具", f.分類名TextBox.Text)
        Assert.Equal("1000", f.標準価格TextBoxダミー.Text)
        ' 1000 × 80 / 100 = 800, and the total is 800 × 3 = 2400.
        Assert.Equal("800", f.販売価格TextBox.Text)
        Assert.Equal("2400", f.売上合計TextBox.Text)

        ' クリアの後、標準価格を打って掛け率を変えても止まらず、販売価格は一覧に残る商品の標準価格から出る
        f.クリアButton2.PerformClick()
        ' After the detail clear, a typed standard price with rate 90 gives 1000 × 90 / 100 = 900.
        ' The clear must not stop this calculation.
        f.標準価格TextBox.Text = "1000"
        f.掛け率ComboBox.Text = "90"
        Assert.Equal("900", f.販売価格TextBoxダミー.Text)

        ' 値引額を消すと 0 になる
        f.売上値引額TextBoxダミー.Text = "500"
        ' Emptying the discount entry field writes 0 to the bound discount field, not a blank.
        f.売上値引額TextBoxダミー.Text = ""
        Assert.Equal("0", f.売上値引額TextBox.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub 明細の削除はいいえで残りはいで消えて保存で削除される()
        マスターを用意する()
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号) VALUES (N'U0001')")
        Sql("INSERT INTO T入庫出庫明細データ (伝票番号, 出庫商品コード, 出庫数量, 販売価格, 売上掛け率, 入庫チェック, 出庫チェック) VALUES (N'U0001', 101, 1, 1000, 100, 0, 1)")
        Dim f As New 売上出庫伝票()
        f.Show()
        f.伝票番号ComboBox.Text = "U0001"
        f.検索Button.PerformClick()
        f.開くButton.PerformClick()
        Assert.Equal(1, f.タブインデックス.SelectedIndex)

        ' Answering No leaves the single line in place.
        AnswerMessageBox(DialogResult.No, AddressOf f.削除Button2.PerformClick)
        Assert.Equal(1, f.T入庫出庫明細データBindingSource.Count)
        Assert.Contains("削除しますか", AnswerMessageBox(DialogResult.Yes, AddressOf f.削除Button2.PerformClick))
        Assert.Equal(0, f.T入庫出庫明細データBindingSource.Count)
        AnswerMessageBox(DialogResult.OK, AddressOf f.保存Button.PerformClick)
        f.Close()
        ' The line disappears from the binding source at once, but it leaves the table only when
        ' the voucher is saved.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫明細データ")))
    End Sub
End Class
