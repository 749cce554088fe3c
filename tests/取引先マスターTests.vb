''' <summary>
''' Tests the customer master screen: loading, the derived balance fields, the bank and branch combo
''' boxes, kana entry, the link buttons, printing, and bulk delete and CSV import of banks and
''' branches. 取引先を用意する seeds two banks with three branches, one staff member and two customers; 開く
''' shows the form; ログ waits for the log file written after a button click. Several tests raise
''' protected events or window messages through reflection so the form's own handlers run as they do
''' under real input.
''' </summary>
Public Class 取引先マスターTests

    ' 銀行 0001 (支店 100, 200) と 0005 (支店 001)、担当者 1、取引先 1 (0001 の 200) と 2
    Private Sub 取引先を用意する()
        FreshDatabase()
        ' One multi-row VALUES list inserts both banks, with parameters numbered across the rows.
        Sql("INSERT INTO GINKOU (銀行コード, 銀行名カナ, 銀行名) VALUES (@p0, @p1, @p2), (@p3, @p4, @p5)", "0001", "ミズホ", "みずほ銀行", "0005", "ミツビシ", "三菱UFJ銀行")
        ' @p0 is reused for both branches of bank 0001, giving branches 100 and 200 there and 001
        ' for bank 0005.
        Sql("INSERT INTO SITEN (銀行コード, 支店コード, 支店名) VALUES (@p0, @p1, @p2), (@p0, @p3, @p4), (@p5, @p6, @p7)", "0001", "100", "東京営業部", "200", "大阪支店", "0005", "001", "本店")
        Sql("INSERT INTO T担当者マスター (担当者コード, 担当者名) VALUES (1, @p0)", "鈴木")
        ' Customer 1 carries the address, mail, URL, bank 0001 branch 200 and closing day that
        ' later tests read back.
        Sql("INSERT INTO T取引先マスター (取引先コード, 取引先名, フリガナ, 住所１, 住所２, Ｅメール, ＵＲＬ, 担当者コード, 銀行コード, 支店コード, 締日) " &
            "VALUES (1, @p0, @p1, @p2, @p3, @p4, @p5, 1, @p6, @p7, @p8)", "山田商店", "ヤマダショウテン", "東京都港区", "1-2-3", "yamada@example.com", "https://yamada.example", "0001", "200", "20日")
        Sql("INSERT INTO T取引先マスター (取引先コード, 取引先名, フリガナ) VALUES (2, @p0, @p1)", "田中工業", "タナカコウギョウ")
    End Sub

    Private Function 開く() As 取引先マスター
        Dim f As New 取引先マスター()
        f.Show()
        Return f
    End Function

    ' action の後でスタンドイン (デスクトップの起動役 / Access) が書いたログを返す
    Private Function ログ(ByVal 変数 As String, ByVal action As Action) As String
        Dim ファイル = Environment.GetEnvironmentVariable(変数)
        IO.File.Delete(ファイル)
        action()
        ' Polls up to 50 times at 100 ms until the line is complete.
        For i = 1 To 50
            If IO.File.Exists(ファイル) AndAlso IO.File.ReadAllText(ファイル).EndsWith(vbLf) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return IO.File.ReadAllText(ファイル).TrimEnd()
    End Function

    <Fact>
    Public Sub 開くと登録した取引先と件数と一覧が出る()
        取引先を用意する()
        Dim f = 開く()
        Assert.Equal("1", f.取引先コードComboBox.Text)
        Assert.Equal("山田商店", f.取引先名TextBox.Text)
        Assert.Equal("鈴木", f.担当者名TextBox.Text)
        Assert.Equal("20日", f.締日ComboBox.Text)
        Assert.Equal("2", f.取引先コード件数TextBox2.Text)
        Assert.Equal(2, f.取引先コードComboBox.Items.Count)
        Assert.Equal(2, f.銀行コードComboBox.Items.Count)
        Assert.Equal(3, f.入金日ComboBox.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub 今回売掛額と次月繰越は入力した額から計算し直され空にした欄は離れるとNullで0と数える()
        取引先を用意する()
        Dim f = 開く()
        f.前回締日残高TextBox.Text = "1000"
        f.今回売上額TextBox.Text = "500"
        f.消費税TextBox.Text = "50"
        ' 1000 + 500 + 50 = 1550; adjustment and payment leave it unchanged.
        Assert.Equal("1550", f.今回売掛額TextBox.Text)
        f.調整額TextBox.Text = "-10"
        f.今回入金額TextBox.Text = "300"
        Assert.Equal("1550", f.今回売掛額TextBox.Text)
        ' 1550 − 10 − 300 = 1240.
        Assert.Equal("1240", f.次月繰越TextBox.Text)
        ' Moving focus away is what commits the emptied field: leaving it stores DBNull, and the
        ' carry-forward counts it as 0, giving 1550 − 300 = 1250.
        f.調整額TextBox.Focus()
        f.調整額TextBox.Text = ""
        f.今回入金額TextBox.Focus()
        ' Confirms focus really moved, since the Null write depends on leaving the field.
        Assert.Same(f.今回入金額TextBox, f.ActiveControl)
        Assert.Equal(DBNull.Value, DirectCast(f.T取引先マスターBindingSource.Current, DataRowView)("調整額"))
        Assert.Equal("1250", f.次月繰越TextBox.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub 支店コードに入ると選んだ銀行の支店だけが並び選んだ支店の名前が横に出る()
        取引先を用意する()
        Dim f = 開く()
        f.銀行コードComboBox.SelectedIndex = f.銀行コードComboBox.FindStringExact("0005")
        ' Entering the branch box narrows its list to the chosen bank's branches; bank 0005 has
        ' only one.
        f.支店コードComboBox.Focus()
        Dim 支店 = f.支店コードComboBox.Items.Cast(Of DataRowView)().Select(Function(r) r("支店名")).ToList()
        Assert.Equal({"本店"}, 支店)
        ' 人が一覧から選んだときと同じく、選んでから SelectionChangeCommitted を起こす
        f.支店コードComboBox.SelectedIndex = 0
        ' Setting SelectedIndex does not raise SelectionChangeCommitted, so the protected method
        ' is invoked by reflection.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.支店コードComboBox, {EventArgs.Empty})
        Assert.Equal("本店", f.支店名代入用TextBox.Text)
        Dim 取引先 = DirectCast(f.T取引先マスターBindingSource.Current, DataRowView)
        Assert.Equal("本店", 取引先("支店名代入用"))
        ' Bank code 0005 followed by branch code 001.
        Assert.Equal("0005001", 取引先("銀行支店コード代入用"))
        f.Close()
    End Sub

    <Fact>
    Public Sub キーで選んだ支店の名前も横に出る()
        取引先を用意する()
        Dim f = 開く()
        f.支店コードComboBox.Focus()
        ' Customer 1 is current, so the box starts on branch 200 of bank 0001.
        Assert.Equal("200", f.支店コードComboBox.Text)
        ' 人がキーを押したときと同じく KeyDown を起こす: Alt+↓ で一覧を開き、↑ で一つ上を選んで Enter
        Dim キー = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each k In {Keys.Alt Or Keys.Down, Keys.Up, Keys.Return}
            キー.Invoke(f.支店コードComboBox, {New KeyEventArgs(k)})
        Next
        ' Up moves from 200 to 100, the entry above it.
        Assert.Equal("100", f.支店コードComboBox.Text)
        Assert.Equal("東京営業部", f.支店名代入用TextBox.Text)
        Assert.Equal("0001100", DirectCast(f.T取引先マスターBindingSource.Current, DataRowView)("銀行支店コード代入用"))
        f.Close()
    End Sub

    <Fact>
    Public Sub 取引先名に打った文字がフリガナに入る()
        FreshDatabase()
        Dim f = 開く()
        ' 人がキーを打ったときと同じく、取引先名の欄に WM_CHAR をウィンドウのメッセージとして送る
        Dim 送る = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("SendMessage",
            Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static, Nothing, {GetType(Message).MakeByRefType()}, Nothing)
        For Each c In "ﾔﾏﾀﾞ A"
            送る.Invoke(Nothing, {Message.Create(f.取引先名TextBox.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
        Assert.Equal("ﾔﾏﾀﾞ A", f.取引先名TextBox.Text)
        ' Half-width kana and ASCII typed into the name are copied into the furigana field
        ' unchanged.
        Assert.Equal("ﾔﾏﾀﾞ A", f.フリガナTextBox.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub URLと地図と検索とメールは取引先から作ったURLをデスクトップに渡す()
        取引先を用意する()
        Sql("UPDATE T会社情報 SET メール署名 = @p0", "サンプル商事 山田")
        Dim f = 開く()
        Assert.Equal("https://yamada.example", ログ("DESKTOP_STUB_LOG", AddressOf f.URLButton.PerformClick))
        Assert.Equal("https://www.google.com/maps/search/" & Uri.EscapeDataString("東京都港区1-2-3"), ログ("DESKTOP_STUB_LOG", AddressOf f.MAPButton.PerformClick))
        Assert.Equal("https://www.google.com/search?q=" & Uri.EscapeDataString("山田商店"), ログ("DESKTOP_STUB_LOG", AddressOf f.GoogleButton.PerformClick))
        Assert.Equal("mailto:yamada@example.com?body=" & Uri.EscapeDataString("サンプル商事 山田"), ログ("DESKTOP_STUB_LOG", AddressOf f.メール送信Button.PerformClick))
        f.Close()
    End Sub

    <Fact>
    Public Sub 一覧表はAccessで取引先一覧表を開く()
        取引先を用意する()
        Dim f = 開く()
        Dim 開いた = ログ("ACCESS_STUB_LOG", AddressOf f.一覧表Button.PerformClick).Split(vbTab)
        Assert.EndsWith("「VisualBasic汎用売上帳」印刷プロジェクト.accdb", 開いた(0))
        Assert.Equal("F取引先一覧表", 開いた(1))
        f.Close()
    End Sub

    <Fact>
    Public Sub 一括削除は確かめてから銀行と支店をすべて消す()
        取引先を用意する()
        Dim f = 開く()
        f.取引先マスターTabControl.SelectedTab = f.銀行TabPage
        ' No leaves all three branches in place.
        Assert.Contains("すべて削除しますか", AnswerMessageBox(DialogResult.No, AddressOf f.一括削除Button.PerformClick))
        Assert.Equal(3, CInt(Sql("SELECT COUNT(*) FROM SITEN")))
        AnswerMessageBox(DialogResult.Yes, AddressOf f.一括削除Button.PerformClick)
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SITEN")))
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM GINKOU")))
        Assert.Equal(0, f.GINKOUコンボボックスDataGridView.Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub インポートはファイルの銀行と支店を加え二度目はもうある支店を飛ばす()
        取引先を用意する()
        Dim f = 開く()
        Dim ファイル = IO.Path.Combine(IO.Path.GetTempPath(), "銀行支店.csv")
        ' The rows add branch 002 to existing bank 0005 and a new bank 0009 with one branch,
        ' written in the system's default encoding.
        IO.File.WriteAllLines(ファイル, {"銀行コード,銀行名カナ,銀行名,支店コード,支店名カナ,支店名", "0005,ミツビシ,三菱UFJ銀行,002,ニ,二支店", "0009,ミツイ,三井住友銀行,001,ホ,本店"}, Text.Encoding.Default)
        f.取引先マスターTabControl.SelectedTab = f.銀行TabPage
        For 回 = 1 To 2
            ' 開いたファイルダイアログのファイル名の欄にファイルを入れて開く
            Dim t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   ' The file dialog is taken as the first modal form; until it
                                   ' appears the tick just returns.
                                   Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(g) g.Modal)
                                   If d Is Nothing Then Exit Sub
                                   t.Stop()
                                   ' The dialog's editable combo box is its file-name field, and
                                   ' its accept button opens the file.
                                   d.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = ファイル
                                   CType(d.AcceptButton, Button).PerformClick()
                               End Sub
            t.Start()
            f.インポートButton.PerformClick()
            Assert.Equal(3, CInt(Sql("SELECT COUNT(*) FROM GINKOU")))
            ' After the first import banks are 2 + 1 = 3 and branches 3 + 2 = 5; the second pass
            ' keeps both counts, so existing branches are skipped.
            Assert.Equal(5, CInt(Sql("SELECT COUNT(*) FROM SITEN")))
        Next
        Assert.Equal("三井住友銀行", Sql("SELECT 銀行名 FROM GINKOU WHERE 銀行コード = @p0", "0009"))
        Assert.Equal("二支店", Sql("SELECT 支店名 FROM SITEN WHERE 銀行コード = @p0 AND 支店コード = @p1", "0005", "002"))
        ' The bank grid shows all three banks.
        Assert.Equal(3, f.GINKOUコンボボックスDataGridView.Rows.Count)
        f.Close()
    End Sub
End Class
