''' <summary>
''' Exercises the branch edit form against GINKOU and SITEN. It covers a new row saved and shown in
''' bank-code order on a fresh form, an uncommitted cell edit and a delete saved through the
''' navigator, and a new row that re-sorts when the user moves to another row.
''' </summary>
Public Class 支店編集Tests

    <Fact>
    Public Sub 新規登録して保存した支店が次に開いた画面に銀行コード順で出る()
        FreshDatabase()
        ' Banks are inserted with the higher code first, so ordering by insertion would fail the
        ' order check.
        Sql("INSERT INTO GINKOU (銀行コード, 銀行名) VALUES (@p0, @p1), (@p2, @p3)", "0005", "三菱UFJ銀行", "0001", "みずほ銀行")
        Sql("INSERT INTO SITEN (銀行コード, 支店コード, 支店名) VALUES (@p0, @p1, @p2)", "0005", "001", "本店")
        Dim f As New 支店編集()
        f.Show()
        f.新規登録Button.PerformClick()
        Dim 新しい行 = CType(f.SITENBindingSource.Current, DataRowView)
        新しい行("銀行コード") = "0001"
        新しい行("支店コード") = "100"
        新しい行("支店名") = "東京営業部"
        Assert.Contains("保存しました", AnswerMessageBox(DialogResult.OK, AddressOf f.保存Button.PerformClick))
        Assert.Equal(2, f.SITENDataGridView.Rows.Count)
        f.Close()

        Dim g As New 支店編集()
        g.Show()
        Assert.Equal("2", g.件数TextBox.Text)
        ' Column 3 holds the branch name. 0001's branch sorts before 0005's.
        Assert.Equal("東京営業部", g.SITENDataGridView.Rows(0).Cells(3).Value)
        Assert.Equal("本店", g.SITENDataGridView.Rows(1).Cells(3).Value)
        g.Close()
    End Sub

    <Fact>
    Public Sub 欄の変更と削除がナビゲーターの保存でデータベースに届く()
        FreshDatabase()
        Sql("INSERT INTO GINKOU (銀行コード, 銀行名) VALUES (@p0, @p1)", "0001", "みずほ銀行")
        Sql("INSERT INTO SITEN (銀行コード, 支店コード, 支店名) VALUES (@p0, @p1, @p2), (@p0, @p3, @p4)", "0001", "100", "東京営業部", "200", "大阪支店")
        Dim f As New 支店編集()
        f.Show()
        f.SITENBindingSource.Position = 1
        Assert.Contains("削除しますか", AnswerMessageBox(DialogResult.Yes, AddressOf f.削除Button.PerformClick))
        ' 支店名の欄に打ち込んだまま、ナビゲーターの保存を押す
        f.SITENDataGridView.CurrentCell = f.SITENDataGridView.Rows(0).Cells(3)
        ' The edit stays in the editing control, uncommitted. The navigator save has to commit it
        ' before writing.
        f.SITENDataGridView.BeginEdit(True)
        f.SITENDataGridView.EditingControl.Text = "丸の内支店"
        f.SITENDataGridView.NotifyCurrentCellDirty(True)
        AnswerMessageBox(DialogResult.OK, AddressOf f.SITENBindingNavigatorSaveItem.PerformClick)
        Assert.Equal("丸の内支店", Sql("SELECT 支店名 FROM SITEN WHERE 支店コード = @p0", "100"))
        ' One branch is left: the row deleted at position 1 and the edited row 0 were both
        ' written.
        Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM SITEN")))
        f.Close()
    End Sub

    <Fact>
    Public Sub 上に並ぶ新しい支店から別の行へ移ると選んだ行に移り保存できる()
        FreshDatabase()
        Sql("INSERT INTO GINKOU (銀行コード, 銀行名) VALUES (@p0, @p1), (@p2, @p3)", "0001", "みずほ銀行", "0005", "三菱UFJ銀行")
        Sql("INSERT INTO SITEN (銀行コード, 支店コード, 支店名) VALUES (@p0, @p1, @p2), (@p3, @p4, @p5)", "0001", "110", "東京営業部", "0005", "100", "本店")
        Dim f As New 支店編集()
        f.Show()
        f.新規登録Button.PerformClick()
        Dim g = f.SITENDataGridView
        Dim 値 = {"0001", "005", "ニホンバシ", "日本橋支店"}
        For i = 0 To 3
            ' Row 2 is the new row, after the two seeded ones. Columns 0 to 3 take bank code,
            ' branch code, kana and name.
            g.CurrentCell = g(i, 2)
            g.BeginEdit(True)
            g.EditingControl.Text = 値(i)
            g.NotifyCurrentCellDirty(True)
        Next
        ' 新しい支店は 0001 の並びへ上がり、選んだ 0005/100 の行は一つ下がる
        g.CurrentCell = g(1, 1)
        ' Pending row commit and re-sort run through the message loop before the grid is checked.
        Application.DoEvents()
        Assert.Equal(3, g.Rows.Count)
        Assert.Equal("005", g(1, 1).Value)
        ' The current cell follows the chosen 0005/100 row down to index 2. It does not stay at
        ' index 1 with the moved new row.
        Assert.Equal("100", g.CurrentCell.Value)
        AnswerMessageBox(DialogResult.OK, AddressOf f.保存Button.PerformClick)
        Assert.Equal("日本橋支店", Sql("SELECT 支店名 FROM SITEN WHERE 支店コード = @p0", "005"))
        f.Close()
    End Sub
End Class
