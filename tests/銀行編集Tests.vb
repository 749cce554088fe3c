''' <summary>
''' Tests the bank edit form: a new row saved and then shown in the list and count of a fresh form,
''' and a declined delete that leaves the row both on screen and in the table.
''' </summary>
Public Class 銀行編集Tests

    <Fact>
    Public Sub 新規登録して保存した銀行が次に開いた画面の一覧と件数に出る()
        FreshDatabase()
        Dim f As New 銀行編集()
        f.Show()
        ' An empty table shows a blank count rather than "0".
        Assert.Equal("", f.件数TextBox.Text)
        f.新規登録Button.PerformClick()
        Dim 新しい行 = CType(f.GINKOUBindingSource.Current, DataRowView)
        新しい行("銀行コード") = "0001"
        新しい行("銀行名カナ") = "ミズホ"
        新しい行("銀行名") = "みずほ銀行"
        Assert.Contains("保存しました", AnswerMessageBox(DialogResult.OK, AddressOf f.保存Button.PerformClick))
        f.Close()

        Dim g As New 銀行編集()
        g.Show()
        ' Only a fresh form shows the saved row, so the save reached the database.
        Assert.Equal("1", g.件数TextBox.Text)
        Assert.Equal("みずほ銀行", g.GINKOUDataGridView.Rows(0).Cells(2).Value)
        g.Close()
    End Sub

    <Fact>
    Public Sub 削除の確認にいいえと答えると行は残る()
        FreshDatabase()
        Sql("INSERT INTO GINKOU (銀行コード, 銀行名) VALUES (@p0, @p1)", "0001", "みずほ銀行")
        Dim f As New 銀行編集()
        f.Show()
        Assert.Contains("削除しますか", AnswerMessageBox(DialogResult.No, AddressOf f.削除Button.PerformClick))
        Assert.Equal(1, f.GINKOUBindingSource.Count)
        ' Saving after the declined delete must leave GINKOU's single row in place.
        AnswerMessageBox(DialogResult.OK, AddressOf f.保存Button.PerformClick)
        Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM GINKOU")))
        f.Close()
    End Sub
End Class
