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
        Assert.Throws(Of DBConcurrencyException)(Sub() f.保存Button.PerformClick())
        Assert.Equal("みずほ", Sql("SELECT 銀行名 FROM GINKOU WHERE 銀行コード = @p0", "0001"))
    End Sub

    <Fact>
    Public Sub UpdateAllは途中の失敗で全部を取り消す()
        FreshDatabase()
        Sql("INSERT INTO GINKOU (銀行コード, 銀行名カナ, 銀行名) VALUES (@p0, @p1, @p2)", "0001", "ミズホ", "みずほ銀行")
        Sql("INSERT INTO SITEN (銀行コード, 支店コード, 支店名カナ, 支店名) VALUES (@p0, @p1, @p2, @p3)", "0001", "100", "ホンテン", "本店")
        Dim ds As New __VisualBasic汎用売上帳_SQLDataSet()
        ds.GINKOU.AddGINKOURow("0002", "リソナ", "りそな銀行")
        ds.SITEN.AddSITENRow(ds.GINKOU(0), "100", "ホンテン", "本店")
        ds.SITEN.AddSITENRow(ds.GINKOU(0), "100", "ホンテン", "本店")
        Dim manager As New TableAdapterManager With {.GINKOUTableAdapter = New GINKOUTableAdapter(), .SITENTableAdapter = New SITENTableAdapter()}
        Assert.Throws(Of SqlClient.SqlException)(Sub() manager.UpdateAll(ds))
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM GINKOU")))
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM SITEN")))
    End Sub
End Class
