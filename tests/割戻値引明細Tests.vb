''' <summary>
''' Checks the four rebate and discount lists, current period and cumulative for purchases and
''' sales: which slips each shows, the count and sum boxes, the caption, filtering, opening a slip,
''' printing and closing through the menu button. 伝票を用意する builds one fixed set of slips dated inside
''' and outside the period, including ones with no amount. 伝票番号 sorts the first grid column so
''' asserts do not depend on row order, and 当期 reads the period from the company screen so caption
''' checks follow the same dates.
''' </summary>
Public Class 割戻値引明細Tests

    ' 当期は schema.sql の会社情報で 2026/04/01～2027/03/31。仕入伝票 (S…) 3 枚が当期、1 枚が前期。売上伝票 (U…) 2 枚が当期、1 枚が前期。
    ' S0004 と U0003 は割戻額・値引額の欄に何も入れずに保存した伝票
    Private Sub 伝票を用意する()
        FreshDatabase()
        Sql("INSERT INTO T取引先マスター (取引先コード, 取引先名, フリガナ) VALUES (1, N'山田商店', N'ヤマダ')")
        Sql("INSERT INTO T取引先マスター (取引先コード, 取引先名, フリガナ) VALUES (2, N'佐藤工業', N'サトウ')")
        Sql("INSERT INTO T取引先マスター (取引先コード, 取引先名, フリガナ) VALUES (12, N'山本商会', N'ヤマモト')")
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 仕入日付, 仕入先コード, 仕入調整額) VALUES (N'S0001', @p0, 1, 1200)", #5/1/2026#)
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 仕入日付, 仕入先コード, 仕入調整額) VALUES (N'S0002', @p0, 12, 1234000)", #6/1/2026#)
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 仕入日付, 仕入先コード, 仕入調整額) VALUES (N'S0003', @p0, 2, 300)", #5/1/2025#)
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 仕入日付) VALUES (N'S0004', @p0)", #7/1/2026#)
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 売上日付, 取引先コード, 値引額) VALUES (N'U0001', @p0, 1, 500)", #5/10/2026#)
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 売上日付, 取引先コード, 値引額) VALUES (N'U0002', @p0, 12, 700)", #1/10/2025#)
        Sql("INSERT INTO T入庫出庫伝票データ (伝票番号, 売上日付) VALUES (N'U0003', @p0)", #7/10/2026#)
    End Sub

    Private Function 伝票番号(ByVal grid As DataGridView) As String()
        ' Sorting makes the comparison independent of the grid's row order.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).OrderBy(Function(s) s).ToArray()
    End Function

    ' 会社情報の画面が見せる期間 (自～至)
    Private Function 当期() As String
        ' Using disposes the company screen once read, so it does not stay among the open forms.
        Using k As New 会社情報()
            k.Show()
            Return k.自TextBox.Text & "～" & k.至TextBox.Text
        End Using
    End Function

    <Fact>
    Public Sub 仕入割戻明細当期は当期の仕入伝票を件数と割戻額計と期間の見出しで出す()
        伝票を用意する()
        Dim f As New 仕入割戻明細当期()
        f.Show()
        Assert.Equal({"S0001", "S0002", "S0004"}, 伝票番号(f.Q仕入割戻明細当期DataGridView))
        ' Trim drops surrounding spaces from the count text before comparing.
        Assert.Equal("3", f.件数TextBox.Text.Trim())
        ' 1,200 + 1,234,000 from S0001 and S0002; S0004 is counted but has no amount and adds
        ' nothing.
        Assert.Equal("1,235,200", f.仕入割戻額計TextBox.Text)
        Assert.Equal(当期(), f.キャプションLabel.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub 仕入割戻明細累積は全ての仕入伝票を件数と割戻額計で出す()
        伝票を用意する()
        Dim f As New 仕入割戻明細累積()
        f.Show()
        Assert.Equal({"S0001", "S0002", "S0003", "S0004"}, 伝票番号(f.Q仕入割戻明細累積DataGridView))
        Assert.Equal("4", f.件数TextBox.Text.Trim())
        ' Adding previous-period S0003's 300 gives 1,235,500.
        Assert.Equal("1,235,500", f.仕入割戻額計TextBox.Text)
        Assert.Equal("累積", f.キャプションLabel.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub 売上値引明細当期は当期の売上伝票を件数と値引額計と期間の見出しで出す()
        伝票を用意する()
        Dim f As New 売上値引明細当期()
        f.Show()
        Assert.Equal({"U0001", "U0003"}, 伝票番号(f.Q売上値引明細当期DataGridView))
        Assert.Equal("2", f.件数TextBox.Text.Trim())
        ' Only U0001's 500: U0003 has no discount and U0002 falls outside the period.
        Assert.Equal("500", f.売上値引額計TextBox.Text)
        Assert.Equal(当期(), f.キャプションLabel.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub 売上値引明細累積は全ての売上伝票を件数と値引額計で出す()
        伝票を用意する()
        Dim f As New 売上値引明細累積()
        f.Show()
        Assert.Equal({"U0001", "U0002", "U0003"}, 伝票番号(f.Q売上値引明細累積DataGridView))
        Assert.Equal("3", f.件数TextBox.Text.Trim())
        ' 500 + 700 over all three sales slips.
        Assert.Equal("1,200", f.売上値引額計TextBox.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub 抽出はコードの欄では一致する行だけを出し抽出解除で全てに戻す()
        伝票を用意する()
        Dim f As New 仕入割戻明細当期()
        f.Show()
        f.抽出ComboBox.Text = "仕入先コード"
        f.抽出ComboBox2.Text = "1"
        ' Filtering shows a box naming the condition; answering OK lets the click return.
        Assert.Contains("[仕入先コード = 1]", AnswerMessageBox(DialogResult.OK, AddressOf f.抽出Button.PerformClick))
        ' A code column matches exactly, so supplier 1 keeps S0001 but not S0002 with supplier 12.
        Assert.Equal({"S0001"}, 伝票番号(f.Q仕入割戻明細当期DataGridView))
        Assert.Equal("1", f.件数TextBox.Text.Trim())
        Assert.Equal("1,200", f.仕入割戻額計TextBox.Text)

        f.抽出解除Button.PerformClick()
        Assert.Equal({"S0001", "S0002", "S0004"}, 伝票番号(f.Q仕入割戻明細当期DataGridView))
        Assert.Equal("3", f.件数TextBox.Text.Trim())
        ' 抽出解除 also empties both filter boxes.
        Assert.Equal("", f.抽出ComboBox.Text)
        Assert.Equal("", f.抽出ComboBox2.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub 抽出は名前の欄ではその語を含む行を出す()
        伝票を用意する()
        Dim f As New 売上値引明細累積()
        f.Show()
        f.抽出ComboBox.Text = "取引先名"
        ' A name column matches by containment, so the word keeps only U0002.
        f.抽出ComboBox2.Text = "山本"
        Assert.Contains("[取引先名 = 山本]", AnswerMessageBox(DialogResult.OK, AddressOf f.抽出Button.PerformClick))
        Assert.Equal({"U0002"}, 伝票番号(f.Q売上値引明細累積DataGridView))
        Assert.Equal("700", f.売上値引額計TextBox.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub 累積で累積の画面が開き当期で閉じる()
        伝票を用意する()
        Dim f As New 仕入割戻明細当期()
        f.Show()
        f.累積Button.PerformClick()
        ' 累積 shows the cumulative screen's default instance, and 当期 on it disposes that screen.
        Dim g As 仕入割戻明細累積 = Forms.仕入割戻明細累積
        Assert.True(g.Visible)
        g.当期Button.PerformClick()
        Assert.True(g.IsDisposed)
        f.Close()
    End Sub

    <Fact>
    Public Sub 印刷はAccessに印刷プロジェクトの明細書フォームを開かせる()
        伝票を用意する()
        Dim ログ = Environment.GetEnvironmentVariable("ACCESS_STUB_LOG")
        IO.File.Delete(ログ)
        Dim f As New 売上値引明細当期()
        f.Show()
        f.印刷Button.PerformClick()
        ' The log is read right after the click without polling and must end with the path, a tab,
        ' the form name and a line feed.
        Assert.EndsWith("「VisualBasic汎用売上帳」印刷プロジェクト.accdb" & vbTab & "F売上値引明細書当期" & vbLf, IO.File.ReadAllText(ログ))
        f.Close()
    End Sub

    <Fact>
    Public Sub 開くで仕入入庫伝票がその伝票番号で開く()
        伝票を用意する()
        Dim f As New 仕入割戻明細累積()
        f.Show()
        f.Q仕入割戻明細累積DataGridView.CurrentCell = f.Q仕入割戻明細累積DataGridView(0, 1)
        ' The slip number of row 1 is read before the click to compare with the slip form that
        ' opens.
        Dim 番号 = CStr(f.Q仕入割戻明細累積DataGridView(0, 1).Value)
        f.開くButton.PerformClick()
        Dim 伝票 As 仕入入庫伝票 = Forms.仕入入庫伝票
        Assert.Equal(番号, DirectCast(伝票.T入庫出庫伝票データBindingSource.Current, DataRowView)("伝票番号"))
        f.Close()
    End Sub

    <Fact>
    Public Sub 開くで売上出庫伝票がその伝票番号で開く()
        伝票を用意する()
        Dim f As New 売上値引明細累積()
        f.Show()
        f.Q売上値引明細累積DataGridView.CurrentCell = f.Q売上値引明細累積DataGridView(0, 1)
        Dim 番号 = CStr(f.Q売上値引明細累積DataGridView(0, 1).Value)
        f.開くButton.PerformClick()
        Dim 伝票 As 売上出庫伝票 = Forms.売上出庫伝票
        Assert.Equal(番号, DirectCast(伝票.T入庫出庫伝票データBindingSource.Current, DataRowView)("伝票番号"))
        f.Close()
    End Sub

    <Fact>
    Public Sub 抽出で行がないとき開くは何もしない()
        伝票を用意する()
        ' Each screen filters on a word no customer name contains, leaving an empty grid.
        For Each 画面 As Form In New Form() {New 仕入割戻明細当期(), New 仕入割戻明細累積(), New 売上値引明細当期(), New 売上値引明細累積()}
            画面.Show()
            画面.Controls.Find("抽出ComboBox", True)(0).Text = "取引先名"
            画面.Controls.Find("抽出ComboBox2", True)(0).Text = "該当なし"
            AnswerMessageBox(DialogResult.OK, AddressOf DirectCast(画面.Controls.Find("抽出Button", True)(0), Button).PerformClick)
            DirectCast(画面.Controls.Find("開くButton", True)(0), Button).PerformClick()
            ' With no row, 開く opens nothing, so this screen stays the only open form.
            Assert.Equal(1, Application.OpenForms.Count)
            画面.Close()
        Next
    End Sub

    <Fact>
    Public Sub 終了はいいえで画面を残しはいで一つだけの画面も開いている画面をすべて閉じる()
        伝票を用意する()
        For Each 画面 As Form In New Form() {New 仕入割戻明細当期(), New 仕入割戻明細累積(), New 売上値引明細当期(), New 売上値引明細累積(), New 仕入入庫明細(), New 売上出庫明細(), New 売上出庫伝票()}
            ' プログラムがこの画面で始まったときと同じく、開いている画面はこれだけ
            画面.Show()
            Dim 終了 = DirectCast(画面.Controls.Find("メニューButton", True)(0), Button)
            ' No keeps the screen open; the box text asks whether to stop processing.
            Assert.Contains("処理を中止します", AnswerMessageBox(DialogResult.No, AddressOf 終了.PerformClick))
            Assert.False(画面.IsDisposed)
            AnswerMessageBox(DialogResult.Yes, AddressOf 終了.PerformClick)
            Assert.True(画面.IsDisposed)
            Assert.Empty(Application.OpenForms) ' 開いている画面がなくなったのでプログラムの開始 (Program.Main) も終わる
            Application.DoEvents() ' Application.Exit が送った終了のメッセージを、次のメッセージボックスに届く前に捨てる
        Next

        ' 他の画面も開いているとき
        Dim f As New 売上値引明細累積()
        f.Show()
        Dim g As New 仕入割戻明細累積()
        g.Show()
        Dim h As New 売上値引明細当期()
        h.Show()
        ' Yes on one screen closes every open screen, not only the one clicked.
        AnswerMessageBox(DialogResult.Yes, AddressOf g.メニューButton.PerformClick)
        Assert.True(f.IsDisposed AndAlso g.IsDisposed AndAlso h.IsDisposed)
        Application.DoEvents()
    End Sub
End Class
