' 画面と TableAdapter が SQL Server (の代役) と交わす保存の規則
Public Class データベースTests

    <Fact>
    Public Sub 開いた後で他から変えられた行を保存すると同時実行違反になる()
        FreshDatabase()
        Sql("INSERT INTO GINKOU (銀行コード, 銀行名カナ, 銀行名) VALUES (@p0, @p1, @p2)", "0001", "ミズホ", "みずほ銀行")
        Dim f As New 銀行編集()
        f.Show()
        Sql("UPDATE GINKOU SET 銀行名 = @p0 WHERE 銀行コード = @p1", "みずほ", "0001")
        CType(f.GINKOUBindingSource.Current, DataRowView)("銀行名") = "瑞穂銀行"
        ' The form loaded the row before the outside UPDATE, so saving the edited name must fail
        ' with a concurrency error.
        Assert.Throws(Of DBConcurrencyException)(Sub() f.保存Button.PerformClick())
        ' The outside value survives, so the failed save changed nothing.
        Assert.Equal("みずほ", Sql("SELECT 銀行名 FROM GINKOU WHERE 銀行コード = @p0", "0001"))
    End Sub

    <Fact>
    Public Sub UpdateAllは途中の失敗で全部を取り消す()
        FreshDatabase()
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号) VALUES (@p0)", "S0001")
        Sql("INSERT INTO T入庫出庫明細データ (伝票番号, 入庫数量, 入庫チェック, 出庫チェック) VALUES (@p0, @p1, @p2, @p2)", "S0001", 1, False)
        Dim ds As New __VisualBasic汎用売上帳_SQLDataSet()
        Dim manager As New TableAdapterManager With {.T入庫出庫伝票データTableAdapter = New T入庫出庫伝票データTableAdapter(), .T入庫出庫明細データTableAdapter = New T入庫出庫明細データTableAdapter()}
        manager.T入庫出庫伝票データTableAdapter.Fill(ds.T入庫出庫伝票データ)
        manager.T入庫出庫明細データTableAdapter.Fill(ds.T入庫出庫明細データ)
        Dim 伝票 = ds.T入庫出庫伝票データ.NewT入庫出庫伝票データRow()
        伝票.伝票番号 = "S0002"
        ds.T入庫出庫伝票データ.AddT入庫出庫伝票データRow(伝票)
        ds.T入庫出庫明細データ(0).入庫数量 = 2
        ' 新しい伝票は書かれた後、他から変えられた明細の更新で失敗する
        Sql("UPDATE T入庫出庫明細データ SET 入庫数量 = @p0", 3)
        Assert.Throws(Of DBConcurrencyException)(Sub() manager.UpdateAll(ds))
        ' A count of 1 means the S0002 insert that ran before the failed detail update was rolled
        ' back with it.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM T入庫出庫伝票データ")))
    End Sub
End Class
