Public Class 売上出庫伝票Tests

    ' 分類 1 の商品 101 (標準価格 1000) と 102 (500)、取引先 1
    Private Sub マスターを用意する()
        FreshDatabase()
        Sql("INSERT INTO T分類マスター (分類コード, 分類名, 分類名フリガナ) VALUES (1, N'文具', N'ブング')")
        Sql("INSERT INTO T商品マスター (商品コード, 商品名, 標準価格, 評価価格, 分類コード, 税区分) VALUES (101, N'ボールペン', 1000, 600, 1, 1)")
        Sql("INSERT INTO T商品マスター (商品コード, 商品名, 標準価格, 評価価格, 分類コード, 税区分) VALUES (102, N'ノート', 500, 300, 1, 1)")
        Sql("INSERT INTO T取引先マスター (取引先コード, 取引先名, フリガナ, Ｅメール) VALUES (1, N'山田商店', N'ヤマダ', N'yamada@example.com')")
    End Sub

    ' 人が入力して次の欄へ移ったときと同じく、入力した値を伝票に書き込む
    Private Sub 入力(ByVal c As Control, ByVal text As String)
        c.Text = text
        c.DataBindings("Text").WriteValue()
    End Sub

    ' 売上明細タブで、分類 → 商品 → 掛け率 → 数量の順に明細を 1 行入れる
    Private Sub 明細を入れる(ByVal f As 売上出庫伝票, ByVal 商品コード As String, ByVal 掛け率 As String, ByVal 数量 As String)
        f.タブインデックス.SelectedIndex = 1
        f.新規登録Button2.PerformClick()
        f.分類コードComboBox.Text = "1"
        入力(f.商品抽出ComboBox, 商品コード)
        入力(f.掛け率ComboBox, 掛け率)
        入力(f.出庫数量ComboBox, 数量)
    End Sub

    <Fact>
    Public Sub 入力して保存した伝票を番号で検索すると明細と取引先が出る()
        マスターを用意する()
        Dim f As New 売上出庫伝票()
        f.Show()
        f.新規登録Button.PerformClick()
        入力(f.伝票番号ComboBox, "U0001")
        入力(f.取引先コードComboBox, "1")
        明細を入れる(f, "101", "80", "3")
        明細を入れる(f, "102", "100", "2")
        Assert.Contains("保存しました", AnswerMessageBox(DialogResult.OK, AddressOf f.保存Button.PerformClick))
        f.Close()

        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫明細データ WHERE 伝票番号 = @p0", "U0001")))
        Assert.Equal(800 * 3 + 500 * 2, CInt(Sql("SELECT SUM(販売価格 * 出庫数量) FROM T入庫出庫明細データ WHERE 伝票番号 = @p0", "U0001")))
        Assert.Equal(1, CInt(Sql("SELECT 取引先コード FROM T入庫出庫伝票データ WHERE 伝票番号 = @p0", "U0001")))

        ' 売上値引明細当期の「開く」と同じ手順で検索する
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号) VALUES (N'U0002')")
        Dim g As New 売上出庫伝票()
        g.Show()
        g.最後へButton.PerformClick()
        g.タブインデックス.SelectedIndex = 0
        g.伝票番号ComboBox.Text = "U0001"
        g.検索Button.PerformClick()
        Assert.Equal("U0001", DirectCast(g.T入庫出庫伝票データBindingSource.Current, DataRowView)("伝票番号"))
        Assert.Equal("1", g.取引先コードComboBox.Text)
        Assert.Equal(2, g.Q売上出庫明細抽出DataGridView.Rows.Count)
        g.Close()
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
        Assert.Equal("800", f.販売価格TextBox.Text)
        Assert.Equal("2400", f.売上合計TextBox.Text)

        ' 値引額を消すと 0 になる
        f.売上値引額TextBoxダミー.Text = "500"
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

        AnswerMessageBox(DialogResult.No, AddressOf f.削除Button2.PerformClick)
        Assert.Equal(1, f.T入庫出庫明細データBindingSource.Count)
        Assert.Contains("削除しますか", AnswerMessageBox(DialogResult.Yes, AddressOf f.削除Button2.PerformClick))
        Assert.Equal(0, f.T入庫出庫明細データBindingSource.Count)
        AnswerMessageBox(DialogResult.OK, AddressOf f.保存Button.PerformClick)
        f.Close()
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫明細データ")))
    End Sub
End Class
