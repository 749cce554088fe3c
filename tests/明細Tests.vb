''' <summary>
''' Checks the two detail forms, one for purchase receipts and one for sales issues. Each shows a
''' filtered upper list of its own lines and a lower list of all detail lines. Amounts in the upper
''' list use thousand separators and right alignment. Double-clicking an upper row moves the lower
''' list to the line with the same 明細番号, and leaves the position alone when no such line is shown.
''' </summary>
Public Class 明細Tests

    ' 商品 101 (分類 1) を仕入伝票 S0001 で 3 個 1200 円、売上伝票 U0001 で 2 個 1500 円 (掛け率 80)
    Private Sub 伝票を用意する()
        FreshDatabase()
        Sql("INSERT INTO T分類マスター (分類コード, 分類名) VALUES (1, N'文具')")
        ' Standard price 1875 at rate 80 gives the stored sale price 1875 × 80 / 100 = 1500.
        Sql("INSERT INTO T商品マスター (商品コード, 商品名, 標準価格, 評価価格, 分類コード, 税区分) VALUES (101, N'ボールペン', 1875, 1000, 1, 1)")
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 仕入日付) VALUES (N'S0001', @p0)", #5/1/2026#)
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 売上日付) VALUES (N'U0001', @p0)", #5/10/2026#)
        Sql("INSERT INTO T入庫出庫明細データ (伝票番号, 入庫商品コード, 入庫数量, 仕入価格, 入庫チェック, 出庫チェック) VALUES (N'S0001', 101, 3, 1200, 1, 0)")
        Sql("INSERT INTO T入庫出庫明細データ (伝票番号, 出庫商品コード, 出庫数量, 販売価格, 売上掛け率, 入庫チェック, 出庫チェック) VALUES (N'U0001', 101, 2, 1500, 80, 0, 1)")
    End Sub

    ' 人が上の一覧の行 (その行の見える最初のセル) をダブルクリックしたときと同じ
    Private Sub ダブルクリック(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid(0, row)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    <Fact>
    Public Sub 仕入入庫明細は入庫の明細を金額を桁区切りの右寄せで出し下に在庫の行を出す()
        伝票を用意する()
        Dim f As New 仕入入庫明細()
        f.Show()
        ' The grid's new-row placeholder is excluded. Only the S0001 receipt line belongs in the
        ' upper list.
        Assert.Equal(1, f.Q仕入入庫明細DataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        Dim 行 = f.Q仕入入庫明細DataGridView.Rows(0)
        Assert.Equal("ボールペン", 行.Cells("商品名DataGridViewTextBoxColumn").Value)
        Assert.Equal("1,200", 行.Cells("仕入価格DataGridViewTextBoxColumn").FormattedValue)
        ' 1200 × 3 = 3600, formatted as "3,600".
        Assert.Equal("3,600", 行.Cells("仕入合計DataGridViewTextBoxColumn").FormattedValue)
        Assert.Equal(DataGridViewContentAlignment.MiddleRight, 行.Cells("仕入合計DataGridViewTextBoxColumn").InheritedStyle.Alignment)
        ' The lower list holds both the purchase and the sales line.
        Assert.Equal(2, f.T入庫出庫明細データBindingSource.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub 売上出庫明細は出庫の明細を金額を桁区切りの右寄せで出し下に在庫の行を出す()
        伝票を用意する()
        Dim f As New 売上出庫明細()
        f.Show()
        Assert.Equal(1, f.Q売上出庫明細DataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        Dim 行 = f.Q売上出庫明細DataGridView.Rows(0)
        Assert.Equal("1,875", 行.Cells("標準価格DataGridViewTextBoxColumn").FormattedValue)
        Assert.Equal("1,500", 行.Cells("販売価格DataGridViewTextBoxColumn").FormattedValue)
        ' 1500 × 2 = 3000, formatted with a separator.
        Assert.Equal("3,000", 行.Cells("売上合計DataGridViewTextBoxColumn").FormattedValue)
        Assert.Equal(DataGridViewContentAlignment.MiddleRight, 行.Cells("売上合計DataGridViewTextBoxColumn").InheritedStyle.Alignment)
        Assert.Equal(2, f.T入庫出庫明細データBindingSource.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub 仕入入庫明細のダブルクリックで下の同じ明細番号の行に移り無ければ動かない()
        伝票を用意する()
        Dim f As New 仕入入庫明細()
        f.Show()
        Dim 番号 = CInt(Sql("SELECT 明細番号 FROM T入庫出庫明細データ WHERE 伝票番号 = N'S0001'"))
        ' The lower grid is put on a known row before the double-click, so the assertions show
        ' where the double-click left it.
        f.T入庫出庫明細データDataGridView.CurrentCell = f.T入庫出庫明細データDataGridView(0, 1)
        ダブルクリック(f.Q仕入入庫明細DataGridView, 0)
        ' The matched 明細番号 is also written to the selection text box.
        Assert.Equal(番号.ToString(), f.選択行TextBox.Text)
        Assert.Equal(番号, DirectCast(f.T入庫出庫明細データBindingSource.Current, DataRowView)("明細番号"))

        ' 下の一覧にその明細番号の行が無いとき
        f.T入庫出庫明細データBindingSource.Filter = "明細番号 <> " & 番号
        f.T入庫出庫明細データBindingSource.Position = 0
        ダブルクリック(f.Q仕入入庫明細DataGridView, 0)
        Assert.Equal(0, f.T入庫出庫明細データBindingSource.Position)
        f.Close()
    End Sub

    <Fact>
    Public Sub 売上出庫明細のダブルクリックで下の同じ明細番号の行に移り無ければ動かない()
        伝票を用意する()
        Dim f As New 売上出庫明細()
        f.Show()
        Dim 番号 = CInt(Sql("SELECT 明細番号 FROM T入庫出庫明細データ WHERE 伝票番号 = N'U0001'"))
        ' Row 0 is the starting point here, and the target must still be found and selected.
        f.T入庫出庫明細データDataGridView.CurrentCell = f.T入庫出庫明細データDataGridView(0, 0)
        ダブルクリック(f.Q売上出庫明細DataGridView, 0)
        Assert.Equal(番号.ToString(), f.選択行TextBox.Text)
        Assert.Equal(番号, DirectCast(f.T入庫出庫明細データBindingSource.Current, DataRowView)("明細番号"))

        ' 下の一覧にその明細番号の行が無いとき
        f.T入庫出庫明細データBindingSource.Filter = "明細番号 <> " & 番号
        f.T入庫出庫明細データBindingSource.Position = 0
        ダブルクリック(f.Q売上出庫明細DataGridView, 0)
        Assert.Equal(0, f.T入庫出庫明細データBindingSource.Position)
        f.Close()
    End Sub
End Class
